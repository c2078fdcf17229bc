<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyFeeStatementReport_DorreRix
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
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyFeeStatementReport_DorreRix))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblStatementHeader = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStatementPeriod = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblReceiptHeader = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDate = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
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
        Me.txtCredits_PPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblEnclosed = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPPDueDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPPAmount = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPPAmountLine = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtBalanceDueDate_DorreRix = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblBalanceDueBy = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFinalTotalDue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblAmountDue = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFinalCurrentCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFinalPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBalanceDueDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PaymentPlanHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PaymentPlanFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblPPVerbage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPPlan = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPaymentPlanDate_Footer = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCurrentCharges_PPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPriorCharges_PPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.lblStatementHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReceiptHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtCredits_PPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEnclosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPPDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBalanceDueDate_DorreRix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBalanceDueBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalTotalDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalCurrentCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBalanceDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPVerbage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentPlanDate_Footer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrentCharges_PPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorCharges_PPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblStatementHeader, Me.txtStartDate, Me.txtStopDate, Me.Label6, Me.txtStatementPeriod, Me.lblReceiptHeader, Me.txtDate})
        Me.PageHeader.Height = 0.6666667!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblStatementHeader
        '
        Me.lblStatementHeader.Height = 0.4166667!
        Me.lblStatementHeader.HyperLink = Nothing
        Me.lblStatementHeader.Left = 0.0!
        Me.lblStatementHeader.Name = "lblStatementHeader"
        Me.lblStatementHeader.Style = "color: Navy; font-family: Times New Roman; font-size: 24pt; font-style: italic; f" &
    "ont-weight: bold; text-align: center"
        Me.lblStatementHeader.Tag = ""
        Me.lblStatementHeader.Text = "Family Fee Statement"
        Me.lblStatementHeader.Top = 0.0!
        Me.lblStatementHeader.Width = 7.5!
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
        Me.Label6.Left = 5.75!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Date Printed:"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 0.9583333!
        '
        'txtStatementPeriod
        '
        Me.txtStatementPeriod.DataField = "StatementPeriod"
        Me.txtStatementPeriod.Height = 0.2083333!
        Me.txtStatementPeriod.Left = 0.0!
        Me.txtStatementPeriod.Name = "txtStatementPeriod"
        Me.txtStatementPeriod.Style = "background-color: White; color: #333399; font-size: 12pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: center"
        Me.txtStatementPeriod.Tag = ""
        Me.txtStatementPeriod.Text = "=""From "" & [StatementStart] & "" To "" & [StatementStop]"
        Me.txtStatementPeriod.Top = 0.4166667!
        Me.txtStatementPeriod.Width = 7.5!
        '
        'lblReceiptHeader
        '
        Me.lblReceiptHeader.Height = 0.4166667!
        Me.lblReceiptHeader.HyperLink = Nothing
        Me.lblReceiptHeader.Left = 0.0!
        Me.lblReceiptHeader.Name = "lblReceiptHeader"
        Me.lblReceiptHeader.Style = "color: Navy; font-family: Times New Roman; font-size: 24pt; font-style: italic; f" &
    "ont-weight: bold; text-align: center"
        Me.lblReceiptHeader.Tag = ""
        Me.lblReceiptHeader.Text = "Family Fee Receipt"
        Me.lblReceiptHeader.Top = 0.0!
        Me.lblReceiptHeader.Width = 7.5!
        '
        'txtDate
        '
        Me.txtDate.FormatString = "{RunDateTime:M/d/yyyy}"
        Me.txtDate.Height = 0.1667!
        Me.txtDate.Left = 6.708!
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Style = "font-size: 8pt"
        Me.txtDate.Top = 0.0!
        Me.txtDate.Width = 0.7083!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceID, Me.txtInvoiceDate, Me.txtDescription, Me.txtCharges, Me.txtCredit, Me.txtBalance, Me.txtPrior, Me.txtCurrent, Me.txtTotal, Me.txtFeeStartDate, Me.txtFeeStopDate, Me.txtCredits_PPlan})
        Me.Detail1.Height = 0.2083334!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtInvoiceID
        '
        Me.txtInvoiceID.DataField = "InvoiceID"
        Me.txtInvoiceID.Height = 0.1979167!
        Me.txtInvoiceID.Left = 0.08333334!
        Me.txtInvoiceID.Name = "txtInvoiceID"
        Me.txtInvoiceID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtInvoiceID.Tag = ""
        Me.txtInvoiceID.Text = "InvoiceID"
        Me.txtInvoiceID.Top = 0.01041667!
        Me.txtInvoiceID.Width = 0.8333333!
        '
        'txtInvoiceDate
        '
        Me.txtInvoiceDate.DataField = "InvoiceDateChar"
        Me.txtInvoiceDate.Height = 0.1979167!
        Me.txtInvoiceDate.Left = 0.9583333!
        Me.txtInvoiceDate.Name = "txtInvoiceDate"
        Me.txtInvoiceDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: center"
        Me.txtInvoiceDate.Tag = ""
        Me.txtInvoiceDate.Text = "InvoiceDateChar"
        Me.txtInvoiceDate.Top = 0.01041667!
        Me.txtInvoiceDate.Width = 0.625!
        '
        'txtDescription
        '
        Me.txtDescription.DataField = "Description"
        Me.txtDescription.Height = 0.1979167!
        Me.txtDescription.Left = 1.625!
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtDescription.Tag = ""
        Me.txtDescription.Text = "Description"
        Me.txtDescription.Top = 0.01041667!
        Me.txtDescription.Width = 2.791667!
        '
        'txtCharges
        '
        Me.txtCharges.DataField = "Charges"
        Me.txtCharges.Height = 0.1979167!
        Me.txtCharges.Left = 4.458333!
        Me.txtCharges.Name = "txtCharges"
        Me.txtCharges.OutputFormat = resources.GetString("txtCharges.OutputFormat")
        Me.txtCharges.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right"
        Me.txtCharges.Tag = ""
        Me.txtCharges.Text = "Charges"
        Me.txtCharges.Top = 0.01041667!
        Me.txtCharges.Width = 0.9166667!
        '
        'txtCredit
        '
        Me.txtCredit.DataField = "Credit"
        Me.txtCredit.Height = 0.1979167!
        Me.txtCredit.Left = 5.5!
        Me.txtCredit.Name = "txtCredit"
        Me.txtCredit.OutputFormat = resources.GetString("txtCredit.OutputFormat")
        Me.txtCredit.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right"
        Me.txtCredit.Tag = ""
        Me.txtCredit.Text = "Credit"
        Me.txtCredit.Top = 0.01041667!
        Me.txtCredit.Width = 0.9166667!
        '
        'txtBalance
        '
        Me.txtBalance.DataField = "Balance"
        Me.txtBalance.Height = 0.1979167!
        Me.txtBalance.Left = 6.541667!
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.OutputFormat = resources.GetString("txtBalance.OutputFormat")
        Me.txtBalance.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right"
        Me.txtBalance.SummaryGroup = "PaymentPlanHeader"
        Me.txtBalance.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtBalance.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtBalance.Tag = ""
        Me.txtBalance.Text = "Balance"
        Me.txtBalance.Top = 0.01041667!
        Me.txtBalance.Width = 0.9166667!
        '
        'txtPrior
        '
        Me.txtPrior.DataField = "PriorCharges"
        Me.txtPrior.Height = 0.1979167!
        Me.txtPrior.Left = 2.125!
        Me.txtPrior.Name = "txtPrior"
        Me.txtPrior.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left"
        Me.txtPrior.Tag = ""
        Me.txtPrior.Text = "PriorCharges"
        Me.txtPrior.Top = 0.01041667!
        Me.txtPrior.Visible = False
        Me.txtPrior.Width = 0.5416667!
        '
        'txtCurrent
        '
        Me.txtCurrent.DataField = "Current"
        Me.txtCurrent.Height = 0.1979167!
        Me.txtCurrent.Left = 3.083333!
        Me.txtCurrent.Name = "txtCurrent"
        Me.txtCurrent.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left"
        Me.txtCurrent.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCurrent.Tag = ""
        Me.txtCurrent.Text = "=IIf([InvoiceDate]>=[txtStartDate],[Balance],0)"
        Me.txtCurrent.Top = 0.01041667!
        Me.txtCurrent.Visible = False
        Me.txtCurrent.Width = 0.5416667!
        '
        'txtTotal
        '
        Me.txtTotal.Height = 0.1979167!
        Me.txtTotal.Left = 4.041667!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left"
        Me.txtTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtTotal.Tag = ""
        Me.txtTotal.Text = "=Nz([Balance],0)"
        Me.txtTotal.Top = 0.01041667!
        Me.txtTotal.Visible = False
        Me.txtTotal.Width = 0.5416667!
        '
        'txtFeeStartDate
        '
        Me.txtFeeStartDate.DataField = "InvoiceDate"
        Me.txtFeeStartDate.Height = 0.1979167!
        Me.txtFeeStartDate.Left = 4.708!
        Me.txtFeeStartDate.Name = "txtFeeStartDate"
        Me.txtFeeStartDate.Style = "background-color: #FF99CC; color: Black; font-family: Times New Roman; font-weig" &
    "ht: normal; text-align: left"
        Me.txtFeeStartDate.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtFeeStartDate.Tag = ""
        Me.txtFeeStartDate.Text = "InvoiceDate"
        Me.txtFeeStartDate.Top = 0.01!
        Me.txtFeeStartDate.Visible = False
        Me.txtFeeStartDate.Width = 0.375!
        '
        'txtFeeStopDate
        '
        Me.txtFeeStopDate.DataField = "InvoiceDate"
        Me.txtFeeStopDate.Height = 0.1979167!
        Me.txtFeeStopDate.Left = 5.708333!
        Me.txtFeeStopDate.Name = "txtFeeStopDate"
        Me.txtFeeStopDate.Style = "background-color: #FF99CC; color: Black; font-family: Times New Roman; font-weig" &
    "ht: normal; text-align: left"
        Me.txtFeeStopDate.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtFeeStopDate.Tag = ""
        Me.txtFeeStopDate.Text = "InvoiceDate"
        Me.txtFeeStopDate.Top = 0.01041667!
        Me.txtFeeStopDate.Visible = False
        Me.txtFeeStopDate.Width = 0.375!
        '
        'txtCredits_PPlan
        '
        Me.txtCredits_PPlan.DataField = "Credit"
        Me.txtCredits_PPlan.DistinctField = ""
        Me.txtCredits_PPlan.Height = 0.1979167!
        Me.txtCredits_PPlan.Left = 5.375!
        Me.txtCredits_PPlan.Name = "txtCredits_PPlan"
        Me.txtCredits_PPlan.OutputFormat = resources.GetString("txtCredits_PPlan.OutputFormat")
        Me.txtCredits_PPlan.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: right"
        Me.txtCredits_PPlan.SummaryGroup = "PaymentPlanHeader"
        Me.txtCredits_PPlan.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCredits_PPlan.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtCredits_PPlan.Tag = ""
        Me.txtCredits_PPlan.Text = "Credit"
        Me.txtCredits_PPlan.Top = 0.01!
        Me.txtCredits_PPlan.Visible = False
        Me.txtCredits_PPlan.Width = 0.9166667!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label22, Me.Label23, Me.Label25, Me.Label26, Me.Label27, Me.txtProgram, Me.Label30, Me.txtFamilyName, Me.txtFamilyAddress, Me.txtFamilyCityStateZip, Me.txtFamilyID, Me.Label35, Me.txtSpecialistName, Me.Label37, Me.txtAgencyName, Me.txtAgencyAddress, Me.txtAgencyCityStZip, Me.txtAgencyPhone, Me.Label43, Me.Line45, Me.txtPriorCharges, Me.Label28})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 1.729166!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label22
        '
        Me.Label22.Height = 0.2291667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.9166667!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Date"
        Me.Label22.Top = 1.458333!
        Me.Label22.Width = 0.6666667!
        '
        'Label23
        '
        Me.Label23.Height = 0.2291667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.04166668!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Invoice #"
        Me.Label23.Top = 1.458333!
        Me.Label23.Width = 0.6979167!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 1.916667!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Description"
        Me.Label25.Top = 1.458333!
        Me.Label25.Width = 2.458333!
        '
        'Label26
        '
        Me.Label26.Height = 0.2083333!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 6.5!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Balance"
        Me.Label26.Top = 1.458333!
        Me.Label26.Width = 0.9166667!
        '
        'Label27
        '
        Me.Label27.Height = 0.2083333!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 4.416667!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Charges"
        Me.Label27.Top = 1.458333!
        Me.Label27.Width = 0.9166667!
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "ProgramID"
        Me.txtProgram.Height = 0.1666667!
        Me.txtProgram.Left = 5.208333!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtProgram.Tag = "Source=ProgramID"
        Me.txtProgram.Text = "ProgramID"
        Me.txtProgram.Top = 1.125!
        Me.txtProgram.Width = 1.291667!
        '
        'Label30
        '
        Me.Label30.Height = 0.1666667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 4.416667!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Program ID:"
        Me.Label30.Top = 1.125!
        Me.Label30.Width = 0.71875!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 4.416667!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; " &
    "white-space: nowrap"
        Me.txtFamilyName.Tag = "Source=FamilyName"
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 0.1666667!
        Me.txtFamilyName.Width = 3.083333!
        '
        'txtFamilyAddress
        '
        Me.txtFamilyAddress.DataField = "FamilyAddress"
        Me.txtFamilyAddress.Height = 0.1666667!
        Me.txtFamilyAddress.Left = 4.416667!
        Me.txtFamilyAddress.Name = "txtFamilyAddress"
        Me.txtFamilyAddress.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; " &
    "white-space: nowrap"
        Me.txtFamilyAddress.Tag = "Source=FamilyAddress"
        Me.txtFamilyAddress.Text = "FamilyAddress"
        Me.txtFamilyAddress.Top = 0.3333333!
        Me.txtFamilyAddress.Width = 3.083333!
        '
        'txtFamilyCityStateZip
        '
        Me.txtFamilyCityStateZip.DataField = "FamilyCityStateZip"
        Me.txtFamilyCityStateZip.Height = 0.1666667!
        Me.txtFamilyCityStateZip.Left = 4.416667!
        Me.txtFamilyCityStateZip.Name = "txtFamilyCityStateZip"
        Me.txtFamilyCityStateZip.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; " &
    "white-space: nowrap"
        Me.txtFamilyCityStateZip.Tag = "Source=FamilyCityStateZip"
        Me.txtFamilyCityStateZip.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.txtFamilyCityStateZip.Top = 0.5!
        Me.txtFamilyCityStateZip.Width = 3.083333!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 5.208333!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = "Source=familyID"
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.9166667!
        Me.txtFamilyID.Width = 1.291667!
        '
        'Label35
        '
        Me.Label35.Height = 0.1666667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 4.416667!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Family ID:"
        Me.Label35.Top = 0.9166667!
        Me.Label35.Width = 0.71875!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.DataField = "SpecialistName"
        Me.txtSpecialistName.Height = 0.1666667!
        Me.txtSpecialistName.Left = 0.0!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: " &
    "nowrap"
        Me.txtSpecialistName.Tag = "Source=SpecialistName"
        Me.txtSpecialistName.Text = "SpecialistName"
        Me.txtSpecialistName.Top = 1.166667!
        Me.txtSpecialistName.Width = 1.916667!
        '
        'Label37
        '
        Me.Label37.Height = 0.2083333!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.0!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Family Specialist"
        Me.Label37.Top = 0.9583333!
        Me.Label37.Width = 1.25!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 0.0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.txtAgencyName.Tag = "Source=AgencyName"
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.2083333!
        Me.txtAgencyName.Width = 1.958333!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 0.0!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.txtAgencyAddress.Tag = "Source=AgencyAddress"
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 0.375!
        Me.txtAgencyAddress.Width = 1.958333!
        '
        'txtAgencyCityStZip
        '
        Me.txtAgencyCityStZip.DataField = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Height = 0.1666667!
        Me.txtAgencyCityStZip.Left = 0.0!
        Me.txtAgencyCityStZip.Name = "txtAgencyCityStZip"
        Me.txtAgencyCityStZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.txtAgencyCityStZip.Tag = "Source=AgencyCityStateZip"
        Me.txtAgencyCityStZip.Text = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Top = 0.5416667!
        Me.txtAgencyCityStZip.Width = 1.958333!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 0.0!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.txtAgencyPhone.Tag = "Source=AgencyPhone"
        Me.txtAgencyPhone.Text = "AgencyPhone"
        Me.txtAgencyPhone.Top = 0.7083333!
        Me.txtAgencyPhone.Width = 1.958333!
        '
        'Label43
        '
        Me.Label43.Height = 0.2083333!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.0!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Agency Information"
        Me.Label43.Top = 0.0!
        Me.Label43.Width = 1.322917!
        '
        'Line45
        '
        Me.Line45.Height = 0.0!
        Me.Line45.Left = 0.0!
        Me.Line45.LineWeight = 0.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 1.708333!
        Me.Line45.Width = 7.458333!
        Me.Line45.X1 = 0.0!
        Me.Line45.X2 = 7.458333!
        Me.Line45.Y1 = 1.708333!
        Me.Line45.Y2 = 1.708333!
        '
        'txtPriorCharges
        '
        Me.txtPriorCharges.DataField = "PriorCharges"
        Me.txtPriorCharges.Height = 0.1979167!
        Me.txtPriorCharges.Left = 2.375!
        Me.txtPriorCharges.Name = "txtPriorCharges"
        Me.txtPriorCharges.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right"
        Me.txtPriorCharges.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtPriorCharges.Tag = ""
        Me.txtPriorCharges.Text = "PriorCharges"
        Me.txtPriorCharges.Top = 0.625!
        Me.txtPriorCharges.Visible = False
        Me.txtPriorCharges.Width = 0.3333333!
        '
        'Label28
        '
        Me.Label28.Height = 0.2083333!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 5.5!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Credits"
        Me.Label28.Top = 1.458333!
        Me.Label28.Width = 0.9166667!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblEnclosed, Me.Line1, Me.Line2, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.Label5, Me.txtPPDueDate, Me.Label7, Me.TextBox9, Me.Label8, Me.lblPPAmount, Me.lblPPAmountLine, Me.txtBalanceDueDate_DorreRix, Me.lblBalanceDueBy, Me.txtFinalTotalDue, Me.lblAmountDue, Me.txtFinalCurrentCharges, Me.Label12, Me.txtFinalPriorCharges, Me.Label13, Me.txtBalanceDueDate, Me.Label14, Me.TextBox15, Me.Label15})
        Me.FamilyIDFooter.Height = 3.083333!
        Me.FamilyIDFooter.KeepTogether = True
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        Me.FamilyIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.FamilyIDFooter.PrintAtBottom = True
        '
        'lblEnclosed
        '
        Me.lblEnclosed.Height = 0.2083333!
        Me.lblEnclosed.HyperLink = Nothing
        Me.lblEnclosed.Left = 4.333333!
        Me.lblEnclosed.Name = "lblEnclosed"
        Me.lblEnclosed.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.lblEnclosed.Tag = ""
        Me.lblEnclosed.Text = "Total Amount Enclosed:"
        Me.lblEnclosed.Top = 1.833333!
        Me.lblEnclosed.Width = 1.604167!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 5.947917!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 2.041667!
        Me.Line1.Width = 1.416666!
        Me.Line1.X1 = 5.947917!
        Me.Line1.X2 = 7.364583!
        Me.Line1.Y1 = 2.041667!
        Me.Line1.Y2 = 2.041667!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 1.416667!
        Me.Line2.Width = 7.5!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.5!
        Me.Line2.Y1 = 1.416667!
        Me.Line2.Y2 = 1.416667!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "AgencyName"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 4.708333!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.TextBox1.Tag = "Source=AgencyName"
        Me.TextBox1.Text = "AgencyName"
        Me.TextBox1.Top = 2.458333!
        Me.TextBox1.Width = 2.5!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "AgencyAddress"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 4.708333!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.TextBox2.Tag = "Source=AgencyAddress"
        Me.TextBox2.Text = "AgencyAddress"
        Me.TextBox2.Top = 2.625!
        Me.TextBox2.Width = 2.5!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "AgencyCityStZip"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 4.708333!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.TextBox3.Tag = "Source=AgencyCityStateZip"
        Me.TextBox3.Text = "AgencyCityStZip"
        Me.TextBox3.Top = 2.791667!
        Me.TextBox3.Width = 2.5!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "FamilyName"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 0.25!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; w" &
    "hite-space: nowrap"
        Me.TextBox4.Tag = "Source=FamilyName"
        Me.TextBox4.Text = "FamilyName"
        Me.TextBox4.Top = 2.25!
        Me.TextBox4.Width = 2.458333!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "FamilyAddress"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 0.25!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; w" &
    "hite-space: nowrap"
        Me.TextBox5.Tag = "Source=FamilyAddress"
        Me.TextBox5.Text = "FamilyAddress"
        Me.TextBox5.Top = 2.416667!
        Me.TextBox5.Width = 2.458333!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "FamilyCityStateZip"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 0.25!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; w" &
    "hite-space: nowrap"
        Me.TextBox6.Tag = "Source=FamilyCityStateZip"
        Me.TextBox6.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.TextBox6.Top = 2.583333!
        Me.TextBox6.Width = 2.458333!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "FamilyID"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 1.0!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.TextBox7.Tag = "Source=FamilyID"
        Me.TextBox7.Text = "FamilyID"
        Me.TextBox7.Top = 1.583333!
        Me.TextBox7.Width = 0.7083333!
        '
        'Label5
        '
        Me.Label5.Height = 0.15625!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.25!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Family ID:"
        Me.Label5.Top = 1.583333!
        Me.Label5.Width = 0.7083333!
        '
        'txtPPDueDate
        '
        Me.txtPPDueDate.DataField = "PaymentPlanDate"
        Me.txtPPDueDate.Height = 0.2083333!
        Me.txtPPDueDate.Left = 3.333333!
        Me.txtPPDueDate.Name = "txtPPDueDate"
        Me.txtPPDueDate.OutputFormat = resources.GetString("txtPPDueDate.OutputFormat")
        Me.txtPPDueDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtPPDueDate.Tag = ""
        Me.txtPPDueDate.Text = "PaymentPlanDate"
        Me.txtPPDueDate.Top = 1.583333!
        Me.txtPPDueDate.Width = 0.9166667!
        '
        'Label7
        '
        Me.Label7.Height = 0.1979167!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 1.792!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Payment Plan Due By:"
        Me.Label7.Top = 1.583333!
        Me.Label7.Width = 1.541334!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "ProgramID"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 1.0!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "ProgramID"
        Me.TextBox9.Top = 1.75!
        Me.TextBox9.Width = 0.7083333!
        '
        'Label8
        '
        Me.Label8.Height = 0.15625!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.25!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Program ID:"
        Me.Label8.Top = 1.75!
        Me.Label8.Width = 0.7083333!
        '
        'lblPPAmount
        '
        Me.lblPPAmount.Height = 0.2083333!
        Me.lblPPAmount.HyperLink = Nothing
        Me.lblPPAmount.Left = 4.333333!
        Me.lblPPAmount.Name = "lblPPAmount"
        Me.lblPPAmount.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.lblPPAmount.Tag = ""
        Me.lblPPAmount.Text = "Payment Plan Amount:"
        Me.lblPPAmount.Top = 1.583333!
        Me.lblPPAmount.Width = 1.604167!
        '
        'lblPPAmountLine
        '
        Me.lblPPAmountLine.Height = 0.0!
        Me.lblPPAmountLine.Left = 5.947917!
        Me.lblPPAmountLine.LineWeight = 2.0!
        Me.lblPPAmountLine.Name = "lblPPAmountLine"
        Me.lblPPAmountLine.Tag = ""
        Me.lblPPAmountLine.Top = 1.791667!
        Me.lblPPAmountLine.Width = 1.416666!
        Me.lblPPAmountLine.X1 = 5.947917!
        Me.lblPPAmountLine.X2 = 7.364583!
        Me.lblPPAmountLine.Y1 = 1.791667!
        Me.lblPPAmountLine.Y2 = 1.791667!
        '
        'txtBalanceDueDate_DorreRix
        '
        Me.txtBalanceDueDate_DorreRix.Height = 0.2083333!
        Me.txtBalanceDueDate_DorreRix.Left = 3.333333!
        Me.txtBalanceDueDate_DorreRix.Name = "txtBalanceDueDate_DorreRix"
        Me.txtBalanceDueDate_DorreRix.OutputFormat = resources.GetString("txtBalanceDueDate_DorreRix.OutputFormat")
        Me.txtBalanceDueDate_DorreRix.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtBalanceDueDate_DorreRix.Tag = ""
        Me.txtBalanceDueDate_DorreRix.Text = Nothing
        Me.txtBalanceDueDate_DorreRix.Top = 1.791667!
        Me.txtBalanceDueDate_DorreRix.Width = 0.9166667!
        '
        'lblBalanceDueBy
        '
        Me.lblBalanceDueBy.Height = 0.2083333!
        Me.lblBalanceDueBy.HyperLink = Nothing
        Me.lblBalanceDueBy.Left = 2.208333!
        Me.lblBalanceDueBy.Name = "lblBalanceDueBy"
        Me.lblBalanceDueBy.Style = "color: Black; font-weight: normal; text-align: right"
        Me.lblBalanceDueBy.Tag = ""
        Me.lblBalanceDueBy.Text = "Balance Due By:"
        Me.lblBalanceDueBy.Top = 1.791667!
        Me.lblBalanceDueBy.Width = 1.125!
        '
        'txtFinalTotalDue
        '
        Me.txtFinalTotalDue.Height = 0.2083333!
        Me.txtFinalTotalDue.Left = 6.0!
        Me.txtFinalTotalDue.Name = "txtFinalTotalDue"
        Me.txtFinalTotalDue.OutputFormat = resources.GetString("txtFinalTotalDue.OutputFormat")
        Me.txtFinalTotalDue.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtFinalTotalDue.Tag = ""
        Me.txtFinalTotalDue.Text = Nothing
        Me.txtFinalTotalDue.Top = 0.5!
        Me.txtFinalTotalDue.Width = 1.416667!
        '
        'lblAmountDue
        '
        Me.lblAmountDue.Height = 0.2083333!
        Me.lblAmountDue.HyperLink = Nothing
        Me.lblAmountDue.Left = 3.458333!
        Me.lblAmountDue.Name = "lblAmountDue"
        Me.lblAmountDue.Style = "color: Black; font-weight: normal; text-align: right"
        Me.lblAmountDue.Tag = ""
        Me.lblAmountDue.Text = "Total Amount Due:"
        Me.lblAmountDue.Top = 0.5!
        Me.lblAmountDue.Width = 2.541667!
        '
        'txtFinalCurrentCharges
        '
        Me.txtFinalCurrentCharges.DataField = "CurrentCharges"
        Me.txtFinalCurrentCharges.Height = 0.2083333!
        Me.txtFinalCurrentCharges.Left = 6.0!
        Me.txtFinalCurrentCharges.Name = "txtFinalCurrentCharges"
        Me.txtFinalCurrentCharges.OutputFormat = resources.GetString("txtFinalCurrentCharges.OutputFormat")
        Me.txtFinalCurrentCharges.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtFinalCurrentCharges.SummaryGroup = "FamilyIDHeader"
        Me.txtFinalCurrentCharges.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtFinalCurrentCharges.Tag = ""
        Me.txtFinalCurrentCharges.Text = Nothing
        Me.txtFinalCurrentCharges.Top = 0.25!
        Me.txtFinalCurrentCharges.Width = 1.416667!
        '
        'Label12
        '
        Me.Label12.Height = 0.1979167!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.416667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Current Charges:"
        Me.Label12.Top = 0.25!
        Me.Label12.Width = 1.583333!
        '
        'txtFinalPriorCharges
        '
        Me.txtFinalPriorCharges.DataField = "PriorCharges"
        Me.txtFinalPriorCharges.Height = 0.2083333!
        Me.txtFinalPriorCharges.Left = 6.0!
        Me.txtFinalPriorCharges.Name = "txtFinalPriorCharges"
        Me.txtFinalPriorCharges.OutputFormat = resources.GetString("txtFinalPriorCharges.OutputFormat")
        Me.txtFinalPriorCharges.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtFinalPriorCharges.Tag = ""
        Me.txtFinalPriorCharges.Text = "PriorCharges"
        Me.txtFinalPriorCharges.Top = 0.01!
        Me.txtFinalPriorCharges.Width = 1.416667!
        '
        'Label13
        '
        Me.Label13.Height = 0.1979167!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 4.416667!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Prior Charges:"
        Me.Label13.Top = 0.01!
        Me.Label13.Width = 1.583333!
        '
        'txtBalanceDueDate
        '
        Me.txtBalanceDueDate.DataField = "StatementStop"
        Me.txtBalanceDueDate.Height = 0.2083333!
        Me.txtBalanceDueDate.Left = 3.333333!
        Me.txtBalanceDueDate.Name = "txtBalanceDueDate"
        Me.txtBalanceDueDate.OutputFormat = resources.GetString("txtBalanceDueDate.OutputFormat")
        Me.txtBalanceDueDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtBalanceDueDate.Tag = ""
        Me.txtBalanceDueDate.Text = "StatementStop"
        Me.txtBalanceDueDate.Top = 2.041667!
        Me.txtBalanceDueDate.Visible = False
        Me.txtBalanceDueDate.Width = 0.9166667!
        '
        'Label14
        '
        Me.Label14.Height = 0.1875!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.07291666!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "PLEASE RETAIN FOR YOUR TAX RECORDS." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label14.Top = 0.84375!
        Me.Label14.Width = 2.979167!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "FederalIDNumber"
        Me.TextBox15.Height = 0.2083333!
        Me.TextBox15.Left = 2.625!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-weight: normal; text-align: left"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "FederalIDNumber"
        Me.TextBox15.Top = 1.03125!
        Me.TextBox15.Width = 1.625!
        '
        'Label15
        '
        Me.Label15.Height = 0.1979167!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.07291666!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "DorreRix Children's Services Tax I.D. #"
        Me.Label15.Top = 1.03125!
        Me.Label15.Width = 2.541667!
        '
        'PaymentPlanHeader
        '
        Me.PaymentPlanHeader.Height = 0.0!
        Me.PaymentPlanHeader.Name = "PaymentPlanHeader"
        Me.PaymentPlanHeader.Visible = False
        '
        'PaymentPlanFooter
        '
        Me.PaymentPlanFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblPPVerbage, Me.lblPPlan, Me.txtPaymentPlanDate_Footer, Me.txtCurrentCharges_PPlan, Me.txtPriorCharges_PPlan})
        Me.PaymentPlanFooter.Height = 0.4583333!
        Me.PaymentPlanFooter.Name = "PaymentPlanFooter"
        '
        'lblPPVerbage
        '
        Me.lblPPVerbage.DataField = "PaymentPlanText"
        Me.lblPPVerbage.Height = 0.2083333!
        Me.lblPPVerbage.Left = 0.0!
        Me.lblPPVerbage.Name = "lblPPVerbage"
        Me.lblPPVerbage.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.lblPPVerbage.Tag = ""
        Me.lblPPVerbage.Text = "PaymentPlanText"
        Me.lblPPVerbage.Top = 0.25!
        Me.lblPPVerbage.Width = 7.416667!
        '
        'lblPPlan
        '
        Me.lblPPlan.Height = 0.2083333!
        Me.lblPPlan.HyperLink = Nothing
        Me.lblPPlan.Left = 0.021!
        Me.lblPPlan.Name = "lblPPlan"
        Me.lblPPlan.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.lblPPlan.Tag = ""
        Me.lblPPlan.Text = "Payment Plan"
        Me.lblPPlan.Top = 0.0!
        Me.lblPPlan.Width = 0.9375!
        '
        'txtPaymentPlanDate_Footer
        '
        Me.txtPaymentPlanDate_Footer.DataField = "PaymentPlanDate"
        Me.txtPaymentPlanDate_Footer.Height = 0.1979167!
        Me.txtPaymentPlanDate_Footer.Left = 3.083!
        Me.txtPaymentPlanDate_Footer.Name = "txtPaymentPlanDate_Footer"
        Me.txtPaymentPlanDate_Footer.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: left"
        Me.txtPaymentPlanDate_Footer.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtPaymentPlanDate_Footer.Tag = ""
        Me.txtPaymentPlanDate_Footer.Text = "PaymentPlanDate"
        Me.txtPaymentPlanDate_Footer.Top = 0.0!
        Me.txtPaymentPlanDate_Footer.Visible = False
        Me.txtPaymentPlanDate_Footer.Width = 0.5416667!
        '
        'txtCurrentCharges_PPlan
        '
        Me.txtCurrentCharges_PPlan.DataField = "CurrentCharges"
        Me.txtCurrentCharges_PPlan.DistinctField = ""
        Me.txtCurrentCharges_PPlan.Height = 0.1979167!
        Me.txtCurrentCharges_PPlan.Left = 4.042!
        Me.txtCurrentCharges_PPlan.Name = "txtCurrentCharges_PPlan"
        Me.txtCurrentCharges_PPlan.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.txtCurrentCharges_PPlan.SummaryGroup = ""
        Me.txtCurrentCharges_PPlan.Tag = ""
        Me.txtCurrentCharges_PPlan.Text = "CurrentCharges"
        Me.txtCurrentCharges_PPlan.Top = 0.009999998!
        Me.txtCurrentCharges_PPlan.Visible = False
        Me.txtCurrentCharges_PPlan.Width = 0.5416667!
        '
        'txtPriorCharges_PPlan
        '
        Me.txtPriorCharges_PPlan.DataField = "PriorCharges"
        Me.txtPriorCharges_PPlan.DistinctField = ""
        Me.txtPriorCharges_PPlan.Height = 0.1979167!
        Me.txtPriorCharges_PPlan.Left = 4.792!
        Me.txtPriorCharges_PPlan.Name = "txtPriorCharges_PPlan"
        Me.txtPriorCharges_PPlan.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.txtPriorCharges_PPlan.SummaryGroup = ""
        Me.txtPriorCharges_PPlan.Tag = ""
        Me.txtPriorCharges_PPlan.Text = "PriorCharges"
        Me.txtPriorCharges_PPlan.Top = 0.009999998!
        Me.txtPriorCharges_PPlan.Visible = False
        Me.txtPriorCharges_PPlan.Width = 0.5416667!
        '
        'FamilyFeeStatementReport_DorreRix
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyFeeStatement_DorreRix]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.PaymentPlanHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PaymentPlanFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblStatementHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReceiptHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtCredits_PPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEnclosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPPDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBalanceDueDate_DorreRix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBalanceDueBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalTotalDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalCurrentCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBalanceDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPVerbage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentPlanDate_Footer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrentCharges_PPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorCharges_PPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtInvoiceID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtInvoiceDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCredit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtBalance As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPrior As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCurrent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFeeStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFeeStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblStatementHeader As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtStatementPeriod As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblReceiptHeader As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PaymentPlanHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PaymentPlanFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCityStZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line45 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtPriorCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDate As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblPPVerbage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPPlan As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPaymentPlanDate_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblEnclosed As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPPDueDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPAmount As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPAmountLine As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtBalanceDueDate_DorreRix As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblBalanceDueBy As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFinalTotalDue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblAmountDue As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFinalCurrentCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFinalPriorCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBalanceDueDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCurrentCharges_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPriorCharges_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCredits_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
