<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyFeeStatementReport_GARLAVIO   
     Inherits GrapeCity.ActiveReports.SectionReport
  Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyFeeStatementReport_GARLAVIO))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblPageHeader = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStatementPeriod = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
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
        Me.txtCredit_total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblAmountEnclosed = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lnEnclosed = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAmountDue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTotalAmountDue = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCurrentCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblCurrentCharges = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTAD = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAmountDueStub = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblPageHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtCredit_total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAmountEnclosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAmountDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalAmountDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrentCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCurrentCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTAD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAmountDueStub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblPageHeader, Me.txtStartDate, Me.txtStopDate, Me.Label6, Me.txtStatementPeriod, Me.ReportInfo1})
        Me.PageHeader.Height = 0.6666667!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblPageHeader
        '
        Me.lblPageHeader.Height = 0.4166667!
        Me.lblPageHeader.HyperLink = Nothing
        Me.lblPageHeader.Left = 0!
        Me.lblPageHeader.Name = "lblPageHeader"
        Me.lblPageHeader.Style = "color: Navy; font-family: Times New Roman; font-size: 24pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: center"
        Me.lblPageHeader.Tag = ""
        Me.lblPageHeader.Text = "Family Child Care Statement"
        Me.lblPageHeader.Top = 0!
        Me.lblPageHeader.Width = 7.5!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1666667!
        Me.txtStartDate.Left = 0.417!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Style = "background-color: #00CCFF; color: Black; font-family: Times New Roman; font-weig" &
    "ht: bold; text-align: center"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "=[Forms]![frmFamilyFeeHistory]![txtStartDate]"
        Me.txtStartDate.Top = 0.08333334!
        Me.txtStartDate.Visible = False
        Me.txtStartDate.Width = 0.5833333!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 1.208333!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.Style = "background-color: #00CCFF; color: Black; font-family: Times New Roman; font-weig" &
    "ht: bold; text-align: center"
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
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Date Printed:"
        Me.Label6.Top = 0!
        Me.Label6.Width = 0.9583333!
        '
        'txtStatementPeriod
        '
        Me.txtStatementPeriod.DataField = "StatementPeriod"
        Me.txtStatementPeriod.Height = 0.2083333!
        Me.txtStatementPeriod.Left = 0!
        Me.txtStatementPeriod.Name = "txtStatementPeriod"
        Me.txtStatementPeriod.Style = "background-color: White; color: #333399; font-size: 12pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: center"
        Me.txtStatementPeriod.Tag = ""
        Me.txtStatementPeriod.Text = "=""From "" & [StatementStart] & "" To "" & [StatementStop]"
        Me.txtStatementPeriod.Top = 0.4166667!
        Me.txtStatementPeriod.Width = 7.5!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy}"
        Me.ReportInfo1.Height = 0.16!
        Me.ReportInfo1.Left = 6.718!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8pt; font-weight: normal; ddo-char-set: 1"
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 0.75!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceID, Me.txtInvoiceDate, Me.txtDescription, Me.txtCharges, Me.txtCredit, Me.txtBalance, Me.txtPrior, Me.txtCurrent, Me.txtTotal, Me.txtFeeStartDate, Me.txtFeeStopDate, Me.txtCredit_total})
        Me.Detail1.Height = 0.1979167!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtInvoiceID
        '
        Me.txtInvoiceID.DataField = "InvoiceID"
        Me.txtInvoiceID.Height = 0.1979167!
        Me.txtInvoiceID.Left = 0.04166667!
        Me.txtInvoiceID.Name = "txtInvoiceID"
        Me.txtInvoiceID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left; ddo-char-set: 1"
        Me.txtInvoiceID.Tag = ""
        Me.txtInvoiceID.Text = "InvoiceID"
        Me.txtInvoiceID.Top = 0!
        Me.txtInvoiceID.Width = 0.8333333!
        '
        'txtInvoiceDate
        '
        Me.txtInvoiceDate.DataField = "InvoiceDateChar"
        Me.txtInvoiceDate.Height = 0.1979167!
        Me.txtInvoiceDate.Left = 0.9170001!
        Me.txtInvoiceDate.Name = "txtInvoiceDate"
        Me.txtInvoiceDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: center; ddo-char-set: 1"
        Me.txtInvoiceDate.Tag = ""
        Me.txtInvoiceDate.Text = "InvoiceDateChar"
        Me.txtInvoiceDate.Top = 0!
        Me.txtInvoiceDate.Width = 0.625!
        '
        'txtDescription
        '
        Me.txtDescription.DataField = "Description"
        Me.txtDescription.Height = 0.1979167!
        Me.txtDescription.Left = 1.583666!
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left; ddo-char-set: 1"
        Me.txtDescription.Tag = ""
        Me.txtDescription.Text = "Description"
        Me.txtDescription.Top = 0!
        Me.txtDescription.Width = 2.926667!
        '
        'txtCharges
        '
        Me.txtCharges.DataField = "Charges"
        Me.txtCharges.Height = 0.1979167!
        Me.txtCharges.Left = 4.510334!
        Me.txtCharges.Name = "txtCharges"
        Me.txtCharges.OutputFormat = resources.GetString("txtCharges.OutputFormat")
        Me.txtCharges.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right; ddo-char-set: 1"
        Me.txtCharges.Tag = ""
        Me.txtCharges.Text = "Charges"
        Me.txtCharges.Top = 0!
        Me.txtCharges.Width = 0.8233333!
        '
        'txtCredit
        '
        Me.txtCredit.DataField = "Credit"
        Me.txtCredit.Height = 0.1979167!
        Me.txtCredit.Left = 5.458666!
        Me.txtCredit.Name = "txtCredit"
        Me.txtCredit.OutputFormat = resources.GetString("txtCredit.OutputFormat")
        Me.txtCredit.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right; ddo-char-set: 1"
        Me.txtCredit.Tag = ""
        Me.txtCredit.Text = "Credit"
        Me.txtCredit.Top = 0!
        Me.txtCredit.Width = 0.9166667!
        '
        'txtBalance
        '
        Me.txtBalance.DataField = "Balance"
        Me.txtBalance.DistinctField = "Balance"
        Me.txtBalance.Height = 0.1979167!
        Me.txtBalance.Left = 6.500333!
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.OutputFormat = resources.GetString("txtBalance.OutputFormat")
        Me.txtBalance.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right; ddo-char-set: 1"
        Me.txtBalance.SummaryGroup = "FamilyIDHeader"
        Me.txtBalance.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtBalance.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtBalance.Tag = ""
        Me.txtBalance.Text = "Balance"
        Me.txtBalance.Top = 0!
        Me.txtBalance.Width = 0.9166667!
        '
        'txtPrior
        '
        Me.txtPrior.Height = 0.1979167!
        Me.txtPrior.Left = 2.083666!
        Me.txtPrior.Name = "txtPrior"
        Me.txtPrior.OutputFormat = resources.GetString("txtPrior.OutputFormat")
        Me.txtPrior.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left; ddo-char-set: 1"
        Me.txtPrior.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtPrior.Tag = ""
        Me.txtPrior.Text = "=IIf([InvoiceDate]<[txtStartDate],[Balance],0)"
        Me.txtPrior.Top = 0!
        Me.txtPrior.Visible = False
        Me.txtPrior.Width = 0.5416667!
        '
        'txtCurrent
        '
        Me.txtCurrent.Height = 0.1979167!
        Me.txtCurrent.Left = 3.042!
        Me.txtCurrent.Name = "txtCurrent"
        Me.txtCurrent.OutputFormat = resources.GetString("txtCurrent.OutputFormat")
        Me.txtCurrent.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left; ddo-char-set: 1"
        Me.txtCurrent.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCurrent.Tag = ""
        Me.txtCurrent.Text = "=IIf([InvoiceDate]>=[txtStartDate],[Balance],0)"
        Me.txtCurrent.Top = 0!
        Me.txtCurrent.Visible = False
        Me.txtCurrent.Width = 0.5416667!
        '
        'txtTotal
        '
        Me.txtTotal.DataField = "Balance"
        Me.txtTotal.Height = 0.1979167!
        Me.txtTotal.Left = 2.594333!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left; ddo-char-set: 1"
        Me.txtTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtTotal.Tag = ""
        Me.txtTotal.Text = "Balance"
        Me.txtTotal.Top = 0!
        Me.txtTotal.Visible = False
        Me.txtTotal.Width = 0.5416667!
        '
        'txtFeeStartDate
        '
        Me.txtFeeStartDate.DataField = "InvoiceDate"
        Me.txtFeeStartDate.Height = 0.1979167!
        Me.txtFeeStartDate.Left = 4.958333!
        Me.txtFeeStartDate.Name = "txtFeeStartDate"
        Me.txtFeeStartDate.Style = "background-color: #FF99CC; color: Black; font-family: Times New Roman; font-weig" &
    "ht: normal; text-align: left; ddo-char-set: 1"
        Me.txtFeeStartDate.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtFeeStartDate.Tag = ""
        Me.txtFeeStartDate.Text = "InvoiceDate"
        Me.txtFeeStartDate.Top = 0!
        Me.txtFeeStartDate.Visible = False
        Me.txtFeeStartDate.Width = 0.375!
        '
        'txtFeeStopDate
        '
        Me.txtFeeStopDate.DataField = "InvoiceDate"
        Me.txtFeeStopDate.Height = 0.1979167!
        Me.txtFeeStopDate.Left = 5.562!
        Me.txtFeeStopDate.Name = "txtFeeStopDate"
        Me.txtFeeStopDate.Style = "background-color: #FF99CC; color: Black; font-family: Times New Roman; font-weig" &
    "ht: normal; text-align: left; ddo-char-set: 1"
        Me.txtFeeStopDate.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtFeeStopDate.Tag = ""
        Me.txtFeeStopDate.Text = "InvoiceDate"
        Me.txtFeeStopDate.Top = 0!
        Me.txtFeeStopDate.Visible = False
        Me.txtFeeStopDate.Width = 0.375!
        '
        'txtCredit_total
        '
        Me.txtCredit_total.DataField = "Credit"
        Me.txtCredit_total.DistinctField = "Credit"
        Me.txtCredit_total.Height = 0.1979167!
        Me.txtCredit_total.Left = 3.417!
        Me.txtCredit_total.Name = "txtCredit_total"
        Me.txtCredit_total.OutputFormat = resources.GetString("txtCredit_total.OutputFormat")
        Me.txtCredit_total.Style = "background-color: Cyan; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right; ddo-char-set: 1"
        Me.txtCredit_total.SummaryGroup = "FamilyIDHeader"
        Me.txtCredit_total.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCredit_total.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtCredit_total.Tag = ""
        Me.txtCredit_total.Text = "Credit"
        Me.txtCredit_total.Top = 0!
        Me.txtCredit_total.Visible = False
        Me.txtCredit_total.Width = 0.9166667!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label7, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.Label8, Me.TextBox5, Me.Label9, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.Line1, Me.Label10, Me.TextBox10})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 1.739583!
        Me.FamilyIDHeader.KeepTogether = True
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.2291667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.9170001!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Date"
        Me.Label1.Top = 1.458333!
        Me.Label1.Width = 0.6666667!
        '
        'Label2
        '
        Me.Label2.Height = 0.2291667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.04166668!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Invoice #"
        Me.Label2.Top = 1.458333!
        Me.Label2.Width = 0.6979167!
        '
        'Label3
        '
        Me.Label3.Height = 0.2083333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.917!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Description"
        Me.Label3.Top = 1.458333!
        Me.Label3.Width = 2.500333!
        '
        'Label4
        '
        Me.Label4.Height = 0.2083333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 6.500333!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Balance"
        Me.Label4.Top = 1.458333!
        Me.Label4.Width = 0.9166667!
        '
        'Label5
        '
        Me.Label5.Height = 0.2083333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.417!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Charges"
        Me.Label5.Top = 1.458333!
        Me.Label5.Width = 0.9166667!
        '
        'Label7
        '
        Me.Label7.Height = 0.2083333!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.458666!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Credits"
        Me.Label7.Top = 1.458333!
        Me.Label7.Width = 0.9166667!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "FamilyName"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 5.010417!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; w" &
    "hite-space: nowrap"
        Me.TextBox1.Tag = "Source=FamilyName"
        Me.TextBox1.Text = "=UCase([FamilyName])"
        Me.TextBox1.Top = 0.1666667!
        Me.TextBox1.Width = 2.457639!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "FamilyAddress"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 5.010417!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; w" &
    "hite-space: nowrap"
        Me.TextBox2.Tag = "Source=FamilyAddress"
        Me.TextBox2.Text = "FamilyAddress"
        Me.TextBox2.Top = 0.3333333!
        Me.TextBox2.Width = 2.457639!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "FamilyCityStateZip"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 5.010417!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.TextBox3.Tag = "Source=FamilyCityStateZip"
        Me.TextBox3.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.TextBox3.Top = 0.5!
        Me.TextBox3.Width = 2.457639!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "FamilyID"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 6.458666!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.TextBox4.Tag = "Source=familyID"
        Me.TextBox4.Text = "FamilyID"
        Me.TextBox4.Top = 0.9166667!
        Me.TextBox4.Width = 0.625!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.667!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Family ID:"
        Me.Label8.Top = 0.9166667!
        Me.Label8.Width = 0.71875!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "SpecialistName"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 2.000333!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.TextBox5.Tag = "Source=SpecialistName"
        Me.TextBox5.Text = "SpecialistName"
        Me.TextBox5.Top = 1.166667!
        Me.TextBox5.Width = 1.916667!
        '
        'Label9
        '
        Me.Label9.Height = 0.2083333!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.000333!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Family Specialist"
        Me.Label9.Top = 0.9583333!
        Me.Label9.Width = 1.25!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "ProviderName"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 0!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: " &
    "nowrap; ddo-char-set: 1"
        Me.TextBox6.Tag = "Source=AgencyName"
        Me.TextBox6.Text = "ProviderName"
        Me.TextBox6.Top = 0.1659722!
        Me.TextBox6.Width = 1.958333!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "ProviderAddress"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 0!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.TextBox7.Tag = "Source=AgencyAddress"
        Me.TextBox7.Text = "ProviderAddress"
        Me.TextBox7.Top = 0.3333333!
        Me.TextBox7.Width = 1.958333!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "ProviderCityStZip"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 0!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.TextBox8.Tag = "Source=AgencyCityStateZip"
        Me.TextBox8.Text = "ProviderCityStZip"
        Me.TextBox8.Top = 0.5!
        Me.TextBox8.Width = 1.958333!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "ProviderPhone"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 0!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.TextBox9.Tag = "Source=AgencyPhone"
        Me.TextBox9.Text = "ProviderPhone"
        Me.TextBox9.Top = 0.6666667!
        Me.TextBox9.Width = 1.958333!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.000333339!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 1.708333!
        Me.Line1.Width = 7.458333!
        Me.Line1.X1 = 0.000333339!
        Me.Line1.X2 = 7.458666!
        Me.Line1.Y1 = 1.708333!
        Me.Line1.Y2 = 1.708333!
        '
        'Label10
        '
        Me.Label10.Height = 0.2083333!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.000333339!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Provider Tax ID"
        Me.Label10.Top = 0.9583333!
        Me.Label10.Width = 1.25!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "TaxID"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 0.02116667!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "TaxID"
        Me.TextBox10.Top = 1.166667!
        Me.TextBox10.Width = 1.833333!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line45, Me.Shape1, Me.lblAmountEnclosed, Me.lnEnclosed, Me.Line3, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.Label12, Me.TextBox19, Me.Label14, Me.txtAmountDue, Me.lblTotalAmountDue, Me.txtCurrentCharges, Me.lblCurrentCharges, Me.txtPriorCharges, Me.lblPriorCharges, Me.TextBox23, Me.Label18, Me.TextBox24, Me.Label19, Me.lblTAD, Me.Line4, Me.txtAmountDueStub, Me.Label21, Me.Label22})
        Me.FamilyIDFooter.Height = 3.0!
        Me.FamilyIDFooter.KeepTogether = True
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        Me.FamilyIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.FamilyIDFooter.PrintAtBottom = True
        '
        'Line45
        '
        Me.Line45.Height = 0!
        Me.Line45.Left = 0!
        Me.Line45.LineWeight = 0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 1.708333!
        Me.Line45.Width = 7.458333!
        Me.Line45.X1 = 0!
        Me.Line45.X2 = 7.458333!
        Me.Line45.Y1 = 1.708333!
        Me.Line45.Y2 = 1.708333!
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.White
        Me.Shape1.Height = 3.0!
        Me.Shape1.Left = 0.000333339!
        Me.Shape1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0!
        Me.Shape1.Width = 7.5!
        '
        'lblAmountEnclosed
        '
        Me.lblAmountEnclosed.Height = 0.2083333!
        Me.lblAmountEnclosed.HyperLink = Nothing
        Me.lblAmountEnclosed.Left = 4.333333!
        Me.lblAmountEnclosed.Name = "lblAmountEnclosed"
        Me.lblAmountEnclosed.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: right"
        Me.lblAmountEnclosed.Tag = ""
        Me.lblAmountEnclosed.Text = "Total Amount Enclosed:"
        Me.lblAmountEnclosed.Top = 1.65625!
        Me.lblAmountEnclosed.Width = 1.604167!
        '
        'lnEnclosed
        '
        Me.lnEnclosed.Height = 0!
        Me.lnEnclosed.Left = 5.947917!
        Me.lnEnclosed.LineWeight = 2.0!
        Me.lnEnclosed.Name = "lnEnclosed"
        Me.lnEnclosed.Tag = ""
        Me.lnEnclosed.Top = 1.864583!
        Me.lnEnclosed.Width = 1.416666!
        Me.lnEnclosed.X1 = 5.947917!
        Me.lnEnclosed.X2 = 7.364583!
        Me.lnEnclosed.Y1 = 1.864583!
        Me.lnEnclosed.Y2 = 1.864583!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.000333339!
        Me.Line3.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line3.LineWeight = 0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.9895833!
        Me.Line3.Width = 7.5!
        Me.Line3.X1 = 0.000333339!
        Me.Line3.X2 = 7.500333!
        Me.Line3.Y1 = 0.9895833!
        Me.Line3.Y2 = 0.9895833!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "AgencyName"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 4.84375!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.TextBox11.Tag = "Source=AgencyName"
        Me.TextBox11.Text = "AgencyName"
        Me.TextBox11.Top = 2.020833!
        Me.TextBox11.Width = 2.5!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "AgencyAddress"
        Me.TextBox12.Height = 0.1666667!
        Me.TextBox12.Left = 4.84375!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.TextBox12.Tag = "Source=AgencyAddress"
        Me.TextBox12.Text = "AgencyAddress"
        Me.TextBox12.Top = 2.1875!
        Me.TextBox12.Width = 2.5!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "AgencyCityStZip"
        Me.TextBox13.Height = 0.1666667!
        Me.TextBox13.Left = 4.84375!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.TextBox13.Tag = "Source=AgencyCityStateZip"
        Me.TextBox13.Text = "AgencyCityStZip"
        Me.TextBox13.Top = 2.354167!
        Me.TextBox13.Width = 2.5!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "FamilyName"
        Me.TextBox14.Height = 0.1666667!
        Me.TextBox14.Left = 0.25!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; w" &
    "hite-space: nowrap"
        Me.TextBox14.Tag = "Source=FamilyName"
        Me.TextBox14.Text = "FamilyName"
        Me.TextBox14.Top = 2.020833!
        Me.TextBox14.Width = 2.458333!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "FamilyAddress"
        Me.TextBox15.Height = 0.1666667!
        Me.TextBox15.Left = 0.25!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; w" &
    "hite-space: nowrap"
        Me.TextBox15.Tag = "Source=FamilyAddress"
        Me.TextBox15.Text = "FamilyAddress"
        Me.TextBox15.Top = 2.1875!
        Me.TextBox15.Width = 2.458333!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "FamilyCityStateZip"
        Me.TextBox16.Height = 0.1666667!
        Me.TextBox16.Left = 0.25!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.TextBox16.Tag = "Source=FamilyCityStateZip"
        Me.TextBox16.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.TextBox16.Top = 2.354167!
        Me.TextBox16.Width = 2.458333!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "FamilyID"
        Me.TextBox17.Height = 0.1666667!
        Me.TextBox17.Left = 1.000333!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.TextBox17.Tag = "Source=FamilyID"
        Me.TextBox17.Text = "FamilyID"
        Me.TextBox17.Top = 1.354167!
        Me.TextBox17.Width = 0.7083333!
        '
        'Label12
        '
        Me.Label12.Height = 0.15625!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.2503333!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Family ID:"
        Me.Label12.Top = 1.354167!
        Me.Label12.Width = 0.7083333!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "StatementStart"
        Me.TextBox19.Height = 0.2083333!
        Me.TextBox19.Left = 3.333666!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo" &
    "-char-set: 1"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "StatementStart"
        Me.TextBox19.Top = 1.364583!
        Me.TextBox19.Width = 0.9166667!
        '
        'Label14
        '
        Me.Label14.Height = 0.2083333!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 2.208666!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Balance Due By:"
        Me.Label14.Top = 1.364583!
        Me.Label14.Width = 1.125!
        '
        'txtAmountDue
        '
        Me.txtAmountDue.Height = 0.1770833!
        Me.txtAmountDue.Left = 6.000333!
        Me.txtAmountDue.Name = "txtAmountDue"
        Me.txtAmountDue.OutputFormat = resources.GetString("txtAmountDue.OutputFormat")
        Me.txtAmountDue.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; dd" &
    "o-char-set: 1"
        Me.txtAmountDue.Tag = ""
        Me.txtAmountDue.Text = Nothing
        Me.txtAmountDue.Top = 0.4166667!
        Me.txtAmountDue.Width = 1.416667!
        '
        'lblTotalAmountDue
        '
        Me.lblTotalAmountDue.Height = 0.1875!
        Me.lblTotalAmountDue.HyperLink = Nothing
        Me.lblTotalAmountDue.Left = 3.458666!
        Me.lblTotalAmountDue.Name = "lblTotalAmountDue"
        Me.lblTotalAmountDue.Style = "color: Black; font-weight: normal; text-align: right"
        Me.lblTotalAmountDue.Tag = ""
        Me.lblTotalAmountDue.Text = "Total Amount Due:"
        Me.lblTotalAmountDue.Top = 0.4166667!
        Me.lblTotalAmountDue.Width = 2.541667!
        '
        'txtCurrentCharges
        '
        Me.txtCurrentCharges.DataField = "CurrentCharges"
        Me.txtCurrentCharges.Height = 0.1770833!
        Me.txtCurrentCharges.Left = 6.000333!
        Me.txtCurrentCharges.Name = "txtCurrentCharges"
        Me.txtCurrentCharges.OutputFormat = resources.GetString("txtCurrentCharges.OutputFormat")
        Me.txtCurrentCharges.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; d" &
    "do-char-set: 1"
        Me.txtCurrentCharges.SummaryGroup = "FamilyIDHeader"
        Me.txtCurrentCharges.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtCurrentCharges.Tag = ""
        Me.txtCurrentCharges.Text = Nothing
        Me.txtCurrentCharges.Top = 0.2083333!
        Me.txtCurrentCharges.Width = 1.416667!
        '
        'lblCurrentCharges
        '
        Me.lblCurrentCharges.Height = 0.1770833!
        Me.lblCurrentCharges.HyperLink = Nothing
        Me.lblCurrentCharges.Left = 4.417!
        Me.lblCurrentCharges.Name = "lblCurrentCharges"
        Me.lblCurrentCharges.Style = "color: Black; font-weight: normal; text-align: right"
        Me.lblCurrentCharges.Tag = ""
        Me.lblCurrentCharges.Text = "Current Charges:"
        Me.lblCurrentCharges.Top = 0.2083333!
        Me.lblCurrentCharges.Width = 1.583333!
        '
        'txtPriorCharges
        '
        Me.txtPriorCharges.DataField = "PriorCharges"
        Me.txtPriorCharges.Height = 0.1770833!
        Me.txtPriorCharges.Left = 6.000333!
        Me.txtPriorCharges.Name = "txtPriorCharges"
        Me.txtPriorCharges.OutputFormat = resources.GetString("txtPriorCharges.OutputFormat")
        Me.txtPriorCharges.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; d" &
    "do-char-set: 1"
        Me.txtPriorCharges.SummaryGroup = "FamilyIDHeader"
        Me.txtPriorCharges.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtPriorCharges.Tag = ""
        Me.txtPriorCharges.Text = Nothing
        Me.txtPriorCharges.Top = 0.01!
        Me.txtPriorCharges.Width = 1.416667!
        '
        'lblPriorCharges
        '
        Me.lblPriorCharges.Height = 0.1770833!
        Me.lblPriorCharges.HyperLink = Nothing
        Me.lblPriorCharges.Left = 4.417!
        Me.lblPriorCharges.Name = "lblPriorCharges"
        Me.lblPriorCharges.Style = "color: Black; font-weight: normal; text-align: right"
        Me.lblPriorCharges.Tag = ""
        Me.lblPriorCharges.Text = "Prior Charges:"
        Me.lblPriorCharges.Top = 0.01!
        Me.lblPriorCharges.Width = 1.583333!
        '
        'TextBox23
        '
        Me.TextBox23.DataField = "ProviderID"
        Me.TextBox23.Height = 0.1666667!
        Me.TextBox23.Left = 1.000333!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.TextBox23.Tag = ""
        Me.TextBox23.Text = "ProviderID"
        Me.TextBox23.Top = 1.5417!
        Me.TextBox23.Width = 0.7083333!
        '
        'Label18
        '
        Me.Label18.Height = 0.15625!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.2503333!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "Provider ID:"
        Me.Label18.Top = 1.5417!
        Me.Label18.Width = 0.7083333!
        '
        'TextBox24
        '
        Me.TextBox24.DataField = "AgencyWebsite"
        Me.TextBox24.Height = 0.1875!
        Me.TextBox24.Left = 3.13575!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; ddo" &
    "-char-set: 1"
        Me.TextBox24.Tag = ""
        Me.TextBox24.Text = "AgencyWebsite"
        Me.TextBox24.Top = 0.7291667!
        Me.TextBox24.Width = 1.822917!
        '
        'Label19
        '
        Me.Label19.Height = 0.1875!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.458666!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label19.Tag = ""
        Me.Label19.Text = "Visit us @"
        Me.Label19.Top = 0.7291667!
        Me.Label19.Width = 0.6770833!
        '
        'lblTAD
        '
        Me.lblTAD.Height = 0.2083333!
        Me.lblTAD.HyperLink = Nothing
        Me.lblTAD.Left = 4.333666!
        Me.lblTAD.Name = "lblTAD"
        Me.lblTAD.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: right"
        Me.lblTAD.Tag = ""
        Me.lblTAD.Text = "Total Amount Due:"
        Me.lblTAD.Top = 1.40625!
        Me.lblTAD.Width = 1.604167!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 5.94825!
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 1.614583!
        Me.Line4.Width = 1.416666!
        Me.Line4.X1 = 5.94825!
        Me.Line4.X2 = 7.364916!
        Me.Line4.Y1 = 1.614583!
        Me.Line4.Y2 = 1.614583!
        '
        'txtAmountDueStub
        '
        Me.txtAmountDueStub.Height = 0.1875!
        Me.txtAmountDueStub.Left = 5.937833!
        Me.txtAmountDueStub.Name = "txtAmountDueStub"
        Me.txtAmountDueStub.OutputFormat = resources.GetString("txtAmountDueStub.OutputFormat")
        Me.txtAmountDueStub.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; d" &
    "do-char-set: 1"
        Me.txtAmountDueStub.Tag = ""
        Me.txtAmountDueStub.Text = Nothing
        Me.txtAmountDueStub.Top = 1.40625!
        Me.txtAmountDueStub.Width = 1.416667!
        '
        'Label21
        '
        Me.Label21.Height = 0.1875!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.000333339!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Detach and include with your payment. Do Not Send Cash."
        Me.Label21.Top = 1.0625!
        Me.Label21.Width = 7.458333!
        '
        'Label22
        '
        Me.Label22.Height = 0.1666667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.052083!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label22.Tag = ""
        Me.Label22.Text = "MAIL TO:"
        Me.Label22.Top = 2.020833!
        Me.Label22.Width = 0.75!
        '
        'FamilyFeeStatementReport_GARLAVIO
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReports" &
        "2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyFeeStatement_GARLAVIO]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.500333!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size:" &
            " 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading" &
            "2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblPageHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtCredit_total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAmountEnclosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmountDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalAmountDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrentCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCurrentCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTAD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmountDueStub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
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
	Friend WithEvents lblPageHeader As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtStatementPeriod As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line45 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents lblAmountEnclosed As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnEnclosed As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAmountDue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblTotalAmountDue As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCurrentCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblCurrentCharges As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPriorCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPriorCharges As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTAD As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtAmountDueStub As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCredit_total As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
