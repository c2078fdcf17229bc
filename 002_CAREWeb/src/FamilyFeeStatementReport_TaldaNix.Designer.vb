<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FamilyFeeStatementReport_TaldaNix
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyFeeStatementReport_TaldaNix))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblParentFees = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStatementPeriod = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPageFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartingPage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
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
        Me.txtCredits_PPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAccount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildNames = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text130 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Stub = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTotalDue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblAmountDue = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCurrentDue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPaymentDueDateIDF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalAmountDueIDF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblParentFees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartingPage, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtCredits_PPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCityStZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildNames, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrentDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentDueDateIDF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalAmountDueIDF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblParentFees, Me.txtStartDate, Me.txtStopDate, Me.Label6, Me.txtStatementPeriod, Me.txtPageFamilyID, Me.txtStartingPage, Me.txtDate, Me.ReportInfo1})
        Me.PageHeader.Height = 0.6458667!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblParentFees
        '
        Me.lblParentFees.Height = 0.4166667!
        Me.lblParentFees.HyperLink = Nothing
        Me.lblParentFees.Left = 0.021!
        Me.lblParentFees.Name = "lblParentFees"
        Me.lblParentFees.Style = "color: Navy; font-size: 24pt; font-weight: bold; text-align: center"
        Me.lblParentFees.Tag = ""
        Me.lblParentFees.Text = "Parent Fee Statement"
        Me.lblParentFees.Top = 0!
        Me.lblParentFees.Width = 7.5!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StatementStart"
        Me.txtStartDate.Height = 0.1666667!
        Me.txtStartDate.Left = 1.208333!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Style = "background-color: #00CCFF; color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StatementStart"
        Me.txtStartDate.Top = 0!
        Me.txtStartDate.Visible = False
        Me.txtStartDate.Width = 0.5833333!
        '
        'txtStopDate
        '
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 1.208333!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.Style = "background-color: #00CCFF; color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "=[Forms]![frmFamilyFeeHistory]![txtStopDate]"
        Me.txtStopDate.Top = 0.2083333!
        Me.txtStopDate.Visible = False
        Me.txtStopDate.Width = 0.5833333!
        '
        'Label6
        '
        Me.Label6.Height = 0.15625!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.916667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Statement Date:"
        Me.Label6.Top = 0!
        Me.Label6.Width = 0.8229167!
        '
        'txtStatementPeriod
        '
        Me.txtStatementPeriod.DataField = "StatementPeriod"
        Me.txtStatementPeriod.Height = 0.2083333!
        Me.txtStatementPeriod.Left = 0!
        Me.txtStatementPeriod.Name = "txtStatementPeriod"
        Me.txtStatementPeriod.Style = "background-color: White; color: #333399; font-size: 12pt; font-weight: bold; text-align: center"
        Me.txtStatementPeriod.Tag = ""
        Me.txtStatementPeriod.Text = "=""Billing for "" & [StatementStart] & "" To "" & [StatementStop]"
        Me.txtStatementPeriod.Top = 0.4166667!
        Me.txtStatementPeriod.Width = 7.5!
        '
        'txtPageFamilyID
        '
        Me.txtPageFamilyID.DataField = "FamilyID"
        Me.txtPageFamilyID.Height = 0.1666667!
        Me.txtPageFamilyID.Left = 0!
        Me.txtPageFamilyID.Name = "txtPageFamilyID"
        Me.txtPageFamilyID.Style = "background-color: #00CCFF; color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.txtPageFamilyID.Tag = ""
        Me.txtPageFamilyID.Text = "FamilyID"
        Me.txtPageFamilyID.Top = 0.2083333!
        Me.txtPageFamilyID.Visible = False
        Me.txtPageFamilyID.Width = 0.5833333!
        '
        'txtStartingPage
        '
        Me.txtStartingPage.Height = 0.1666667!
        Me.txtStartingPage.Left = 0!
        Me.txtStartingPage.Name = "txtStartingPage"
        Me.txtStartingPage.Style = "background-color: #00CCFF; color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.txtStartingPage.Tag = ""
        Me.txtStartingPage.Text = Nothing
        Me.txtStartingPage.Top = 0!
        Me.txtStartingPage.Visible = False
        Me.txtStartingPage.Width = 0.5833333!
        '
        'txtDate
        '
        Me.txtDate.FormatString = "{RunDateTime:M/d/yyyy}"
        Me.txtDate.Height = 0.1667!
        Me.txtDate.Left = 6.75!
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Style = "font-size: 8pt"
        Me.txtDate.Top = 0!
        Me.txtDate.Width = 0.7083!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Page {PageNumber} "
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 6.74!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8pt"
        Me.ReportInfo1.SummaryGroup = "FamilyIDHeader"
        Me.ReportInfo1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo1.Top = 0.167!
        Me.ReportInfo1.Width = 0.6570001!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceID, Me.txtInvoiceDate, Me.txtDescription, Me.txtCharges, Me.txtCredit, Me.txtBalance, Me.txtPrior, Me.txtCurrent, Me.txtTotal, Me.txtFeeStartDate, Me.txtFeeStopDate, Me.txtCredits_PPlan})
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
        Me.txtInvoiceID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtInvoiceID.Tag = ""
        Me.txtInvoiceID.Text = "InvoiceID"
        Me.txtInvoiceID.Top = 0!
        Me.txtInvoiceID.Width = 0.8333333!
        '
        'txtInvoiceDate
        '
        Me.txtInvoiceDate.DataField = "InvoiceDateChar"
        Me.txtInvoiceDate.Height = 0.1979167!
        Me.txtInvoiceDate.Left = 0.9166667!
        Me.txtInvoiceDate.Name = "txtInvoiceDate"
        Me.txtInvoiceDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: normal; text-align: center"
        Me.txtInvoiceDate.Tag = ""
        Me.txtInvoiceDate.Text = "InvoiceDateChar"
        Me.txtInvoiceDate.Top = 0!
        Me.txtInvoiceDate.Width = 0.625!
        '
        'txtDescription
        '
        Me.txtDescription.DataField = "Description"
        Me.txtDescription.Height = 0.1979167!
        Me.txtDescription.Left = 1.583333!
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtDescription.Tag = ""
        Me.txtDescription.Text = "Description"
        Me.txtDescription.Top = 0!
        Me.txtDescription.Width = 2.791667!
        '
        'txtCharges
        '
        Me.txtCharges.DataField = "Charges"
        Me.txtCharges.Height = 0.1979167!
        Me.txtCharges.Left = 4.416667!
        Me.txtCharges.Name = "txtCharges"
        Me.txtCharges.OutputFormat = resources.GetString("txtCharges.OutputFormat")
        Me.txtCharges.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
        Me.txtCharges.Tag = ""
        Me.txtCharges.Text = "Charges"
        Me.txtCharges.Top = 0!
        Me.txtCharges.Width = 0.9166667!
        '
        'txtCredit
        '
        Me.txtCredit.DataField = "Credit"
        Me.txtCredit.Height = 0.1979167!
        Me.txtCredit.Left = 5.458333!
        Me.txtCredit.Name = "txtCredit"
        Me.txtCredit.OutputFormat = resources.GetString("txtCredit.OutputFormat")
        Me.txtCredit.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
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
        Me.txtBalance.Left = 6.5!
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.OutputFormat = resources.GetString("txtBalance.OutputFormat")
        Me.txtBalance.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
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
        Me.txtPrior.DataField = "PriorCharges"
        Me.txtPrior.Height = 0.1979167!
        Me.txtPrior.Left = 2.083333!
        Me.txtPrior.Name = "txtPrior"
        Me.txtPrior.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtPrior.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtPrior.Tag = ""
        Me.txtPrior.Text = "=IIf([InvoiceDate]<[txtStartDate],[Balance],0)"
        Me.txtPrior.Top = 0!
        Me.txtPrior.Visible = False
        Me.txtPrior.Width = 0.5416667!
        '
        'txtCurrent
        '
        Me.txtCurrent.DataField = "Charges"
        Me.txtCurrent.Height = 0.1979167!
        Me.txtCurrent.Left = 3.041667!
        Me.txtCurrent.Name = "txtCurrent"
        Me.txtCurrent.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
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
        Me.txtTotal.DistinctField = "Balance"
        Me.txtTotal.Height = 0.1979167!
        Me.txtTotal.Left = 4.0!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtTotal.SummaryGroup = "FamilyIDHeader"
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
        Me.txtFeeStartDate.Left = 4.875!
        Me.txtFeeStartDate.Name = "txtFeeStartDate"
        Me.txtFeeStartDate.Style = "background-color: #FF99CC; color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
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
        Me.txtFeeStopDate.Left = 5.666667!
        Me.txtFeeStopDate.Name = "txtFeeStopDate"
        Me.txtFeeStopDate.Style = "background-color: #FF99CC; color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtFeeStopDate.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtFeeStopDate.Tag = ""
        Me.txtFeeStopDate.Text = "InvoiceDate"
        Me.txtFeeStopDate.Top = 0!
        Me.txtFeeStopDate.Visible = False
        Me.txtFeeStopDate.Width = 0.375!
        '
        'txtCredits_PPlan
        '
        Me.txtCredits_PPlan.DataField = "Credit"
        Me.txtCredits_PPlan.DistinctField = ""
        Me.txtCredits_PPlan.Height = 0.1979167!
        Me.txtCredits_PPlan.Left = 6.0!
        Me.txtCredits_PPlan.Name = "txtCredits_PPlan"
        Me.txtCredits_PPlan.OutputFormat = resources.GetString("txtCredits_PPlan.OutputFormat")
        Me.txtCredits_PPlan.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: normal; text-align: right"
        Me.txtCredits_PPlan.SummaryGroup = "FamilyIDHeader"
        Me.txtCredits_PPlan.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCredits_PPlan.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtCredits_PPlan.Tag = ""
        Me.txtCredits_PPlan.Text = "Credit"
        Me.txtCredits_PPlan.Top = 0!
        Me.txtCredits_PPlan.Visible = False
        Me.txtCredits_PPlan.Width = 0.9166667!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyName, Me.txtFamilyAddress, Me.txtFamilyCityStZip, Me.txtFamilyID, Me.Label35, Me.Label63, Me.txtAccount, Me.Label65, Me.txtAgencyName, Me.txtAgencyAddress, Me.txtAgencyCityStZip, Me.txtAgencyPhone, Me.Label43, Me.txtProgram, Me.txtChildNames, Me.Label119, Me.Label22, Me.Label23, Me.Label25, Me.Label26, Me.Label27, Me.Label28, Me.Line45, Me.Text130, Me.Label131})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 1.708333!
        Me.FamilyIDHeader.KeepTogether = True
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        Me.FamilyIDHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 4.895833!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtFamilyName.Tag = "Source=FamilyName"
        Me.txtFamilyName.Text = "=UCase([FamilyName])"
        Me.txtFamilyName.Top = 0.1666667!
        Me.txtFamilyName.Width = 2.416667!
        '
        'txtFamilyAddress
        '
        Me.txtFamilyAddress.DataField = "FamilyAddress"
        Me.txtFamilyAddress.Height = 0.1666667!
        Me.txtFamilyAddress.Left = 4.895833!
        Me.txtFamilyAddress.Name = "txtFamilyAddress"
        Me.txtFamilyAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyAddress.Tag = "Source=FamilyAddress"
        Me.txtFamilyAddress.Text = "FamilyAddress"
        Me.txtFamilyAddress.Top = 0.5!
        Me.txtFamilyAddress.Width = 2.416667!
        '
        'txtFamilyCityStZip
        '
        Me.txtFamilyCityStZip.DataField = "FamilyCityStateZip"
        Me.txtFamilyCityStZip.Height = 0.1666667!
        Me.txtFamilyCityStZip.Left = 4.895833!
        Me.txtFamilyCityStZip.Name = "txtFamilyCityStZip"
        Me.txtFamilyCityStZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyCityStZip.Tag = "Source=FamilyCityStateZip"
        Me.txtFamilyCityStZip.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.txtFamilyCityStZip.Top = 0.6666667!
        Me.txtFamilyCityStZip.Width = 2.416667!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 5.645139!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = "Source=familyID"
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 1.208333!
        Me.txtFamilyID.Width = 1.875!
        '
        'Label35
        '
        Me.Label35.Height = 0.15625!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 4.895833!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Family ID:"
        Me.Label35.Top = 1.208333!
        Me.Label35.Width = 0.7291667!
        '
        'Label63
        '
        Me.Label63.Height = 0.15625!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 4.895833!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align: left"
        Me.Label63.Tag = ""
        Me.Label63.Text = "Parent Information"
        Me.Label63.Top = 0!
        Me.Label63.Width = 1.166667!
        '
        'txtAccount
        '
        Me.txtAccount.DataField = "AccountCode"
        Me.txtAccount.Height = 0.1666667!
        Me.txtAccount.Left = 5.645833!
        Me.txtAccount.Name = "txtAccount"
        Me.txtAccount.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAccount.Tag = "Source=ProgramID"
        Me.txtAccount.Text = "AccountCode"
        Me.txtAccount.Top = 0.84375!
        Me.txtAccount.Width = 1.875!
        '
        'Label65
        '
        Me.Label65.Height = 0.15625!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 4.895833!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label65.Tag = ""
        Me.Label65.Text = "Account:"
        Me.Label65.Top = 0.84375!
        Me.Label65.Width = 0.71875!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtAgencyName.Tag = "Source=AgencyName"
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.1666667!
        Me.txtAgencyName.Width = 1.958333!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 0!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyAddress.Tag = "Source=AgencyAddress"
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 0.3333333!
        Me.txtAgencyAddress.Width = 1.958333!
        '
        'txtAgencyCityStZip
        '
        Me.txtAgencyCityStZip.DataField = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Height = 0.1666667!
        Me.txtAgencyCityStZip.Left = 0!
        Me.txtAgencyCityStZip.Name = "txtAgencyCityStZip"
        Me.txtAgencyCityStZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyCityStZip.Tag = "Source=AgencyCityStateZip"
        Me.txtAgencyCityStZip.Text = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Top = 0.5!
        Me.txtAgencyCityStZip.Width = 1.958333!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 0!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyPhone.Tag = "Source=AgencyPhone"
        Me.txtAgencyPhone.Text = "AgencyPhone"
        Me.txtAgencyPhone.Top = 0.6666667!
        Me.txtAgencyPhone.Width = 1.958333!
        '
        'Label43
        '
        Me.Label43.Height = 0.1659722!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: normal; text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Agency Information"
        Me.Label43.Top = 0!
        Me.Label43.Width = 1.322917!
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "ProviderName"
        Me.txtProgram.Height = 0.1666667!
        Me.txtProgram.Left = 5.645833!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtProgram.Tag = "Source=ProgramID"
        Me.txtProgram.Text = "ProviderName"
        Me.txtProgram.Top = 1.03125!
        Me.txtProgram.Width = 1.875!
        '
        'txtChildNames
        '
        Me.txtChildNames.DataField = "ChildNames"
        Me.txtChildNames.Height = 0.1666667!
        Me.txtChildNames.Left = 4.895833!
        Me.txtChildNames.Name = "txtChildNames"
        Me.txtChildNames.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtChildNames.Tag = "Source=FamilyName"
        Me.txtChildNames.Text = "=UCase([ChildNames])"
        Me.txtChildNames.Top = 0.3333333!
        Me.txtChildNames.Width = 2.416667!
        '
        'Label119
        '
        Me.Label119.Height = 0.15625!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.895833!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "Center Name:"
        Me.Label119.Top = 1.03125!
        Me.Label119.Width = 0.7291667!
        '
        'Label22
        '
        Me.Label22.Height = 0.2291667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.9166667!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Date"
        Me.Label22.Top = 1.447917!
        Me.Label22.Width = 0.6666667!
        '
        'Label23
        '
        Me.Label23.Height = 0.2291667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.04166668!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Invoice #"
        Me.Label23.Top = 1.447917!
        Me.Label23.Width = 0.6979167!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 1.916667!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Description"
        Me.Label25.Top = 1.447917!
        Me.Label25.Width = 2.458333!
        '
        'Label26
        '
        Me.Label26.Height = 0.2083333!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 6.5!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Balance"
        Me.Label26.Top = 1.479!
        Me.Label26.Width = 0.9166667!
        '
        'Label27
        '
        Me.Label27.Height = 0.2083333!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 4.416667!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Charges"
        Me.Label27.Top = 1.447917!
        Me.Label27.Width = 0.9166667!
        '
        'Label28
        '
        Me.Label28.Height = 0.2083333!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 5.458333!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Credits"
        Me.Label28.Top = 1.447917!
        Me.Label28.Width = 0.9166667!
        '
        'Line45
        '
        Me.Line45.Height = 0!
        Me.Line45.Left = 0!
        Me.Line45.LineWeight = 0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 1.6875!
        Me.Line45.Width = 7.458333!
        Me.Line45.X1 = 0!
        Me.Line45.X2 = 7.458333!
        Me.Line45.Y1 = 1.6875!
        Me.Line45.Y2 = 1.6875!
        '
        'Text130
        '
        Me.Text130.DataField = "TaxID"
        Me.Text130.Height = 0.1666667!
        Me.Text130.Left = 0.375!
        Me.Text130.Name = "Text130"
        Me.Text130.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Text130.Tag = "Source=FamilyAddress"
        Me.Text130.Text = "TaxID"
        Me.Text130.Top = 0.9479167!
        Me.Text130.Width = 2.416667!
        '
        'Label131
        '
        Me.Label131.Height = 0.1666667!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 0!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label131.Tag = ""
        Me.Label131.Text = "Tax ID:"
        Me.Label131.Top = 0.9479167!
        Me.Label131.Width = 0.437!
        '
        'Stub
        '
        Me.Stub.CanGrow = False
        Me.Stub.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.Label16, Me.Shape2, Me.Label3, Me.Line1, Me.Line2, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.Label4, Me.TextBox5, Me.Label5, Me.TextBox6, Me.TextBox7, Me.Label7, Me.Label8, Me.Label9, Me.txtTotalDue, Me.lblAmountDue, Me.txtCurrentDue, Me.Label11, Me.txtPriorCharges, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label21, Me.Label24, Me.Label29, Me.Label30, Me.txtPaymentDueDateIDF, Me.txtTotalAmountDueIDF, Me.Label31, Me.Label32})
        Me.Stub.Height = 4.125!
        Me.Stub.KeepTogether = True
        Me.Stub.Name = "Stub"
        Me.Stub.PrintAtBottom = True
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.White
        Me.Shape1.Height = 4.125!
        Me.Shape1.Left = 0!
        Me.Shape1.LineColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0!
        Me.Shape1.Width = 7.469!
        '
        'Label16
        '
        Me.Label16.Height = 1.666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.08333334!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = resources.GetString("Label16.Text")
        Me.Label16.Top = 0.1979166!
        Me.Label16.Width = 4.666667!
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.White
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.90625!
        Me.Shape2.Left = 4.541667!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 3.197917!
        Me.Shape2.Width = 2.875!
        '
        'Label3
        '
        Me.Label3.Height = 0.1659722!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.708333!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Amount Enclosed:"
        Me.Label3.Top = 2.979167!
        Me.Label3.Width = 1.229167!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 5.947917!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 3.145833!
        Me.Line1.Width = 1.458333!
        Me.Line1.X1 = 5.947917!
        Me.Line1.X2 = 7.40625!
        Me.Line1.Y1 = 3.145833!
        Me.Line1.Y2 = 3.145833!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 2.541667!
        Me.Line2.Width = 7.5!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 7.5!
        Me.Line2.Y1 = 2.541667!
        Me.Line2.Y2 = 2.541667!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "FamilyName"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 0.8125!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.TextBox1.Tag = "Source=FamilyName"
        Me.TextBox1.Text = "FamilyName"
        Me.TextBox1.Top = 3.208333!
        Me.TextBox1.Width = 2.791667!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "FamilyAddress"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 0.8125!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox2.Tag = "Source=FamilyAddress"
        Me.TextBox2.Text = "FamilyAddress"
        Me.TextBox2.Top = 3.541667!
        Me.TextBox2.Width = 2.791667!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "FamilyCityStateZip"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 0.8125!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox3.Tag = "Source=FamilyCityStateZip"
        Me.TextBox3.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.TextBox3.Top = 3.708333!
        Me.TextBox3.Width = 2.791667!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "FamilyID"
        Me.TextBox4.Height = 0.1555556!
        Me.TextBox4.Left = 0.8125!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox4.Tag = "Source=FamilyID"
        Me.TextBox4.Text = "FamilyID"
        Me.TextBox4.Top = 3.0!
        Me.TextBox4.Width = 0.7083333!
        '
        'Label4
        '
        Me.Label4.Height = 0.15625!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Family ID:"
        Me.Label4.Top = 3.0!
        Me.Label4.Width = 0.7083333!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "AccountCode"
        Me.TextBox5.Height = 0.1555556!
        Me.TextBox5.Left = 0.8125!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "AccountCode"
        Me.TextBox5.Top = 2.666667!
        Me.TextBox5.Width = 1.875!
        '
        'Label5
        '
        Me.Label5.Height = 0.1555556!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Account:"
        Me.Label5.Top = 2.666667!
        Me.Label5.Width = 0.7083333!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "Providername"
        Me.TextBox6.Height = 0.1555556!
        Me.TextBox6.Left = 0.8125!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "Providername"
        Me.TextBox6.Top = 2.833333!
        Me.TextBox6.Width = 1.916667!
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = False
        Me.TextBox7.DataField = "ChildNames"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 0.8125!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox7.Tag = "Source=FamilyName"
        Me.TextBox7.Text = "ChildNames"
        Me.TextBox7.Top = 3.375!
        Me.TextBox7.Width = 2.416667!
        '
        'Label7
        '
        Me.Label7.Height = 0.15625!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Family Info:"
        Me.Label7.Top = 3.208333!
        Me.Label7.Width = 0.7083333!
        '
        'Label8
        '
        Me.Label8.Height = 0.15625!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.791667!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Mail To:"
        Me.Label8.Top = 3.208333!
        Me.Label8.Width = 0.7083333!
        '
        'Label9
        '
        Me.Label9.Height = 0.15625!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.8125!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Please make checks payable to Example University"
        Me.Label9.Top = 3.927083!
        Me.Label9.Width = 3.697917!
        '
        'txtTotalDue
        '
        Me.txtTotalDue.DataField = ""
        Me.txtTotalDue.DistinctField = ""
        Me.txtTotalDue.Height = 0.2083333!
        Me.txtTotalDue.Left = 6.21875!
        Me.txtTotalDue.Name = "txtTotalDue"
        Me.txtTotalDue.OutputFormat = resources.GetString("txtTotalDue.OutputFormat")
        Me.txtTotalDue.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtTotalDue.SummaryGroup = ""
        Me.txtTotalDue.Tag = ""
        Me.txtTotalDue.Text = Nothing
        Me.txtTotalDue.Top = 0.5!
        Me.txtTotalDue.Width = 1.229167!
        '
        'lblAmountDue
        '
        Me.lblAmountDue.Height = 0.2083333!
        Me.lblAmountDue.HyperLink = Nothing
        Me.lblAmountDue.Left = 5.0!
        Me.lblAmountDue.Name = "lblAmountDue"
        Me.lblAmountDue.Style = "color: Black; font-weight: normal; text-align: right"
        Me.lblAmountDue.Tag = ""
        Me.lblAmountDue.Text = "Total Amount Due:"
        Me.lblAmountDue.Top = 0.5!
        Me.lblAmountDue.Width = 1.21875!
        '
        'txtCurrentDue
        '
        Me.txtCurrentDue.DataField = "CurrentCharges"
        Me.txtCurrentDue.DistinctField = ""
        Me.txtCurrentDue.Height = 0.2083333!
        Me.txtCurrentDue.Left = 6.21875!
        Me.txtCurrentDue.Name = "txtCurrentDue"
        Me.txtCurrentDue.OutputFormat = resources.GetString("txtCurrentDue.OutputFormat")
        Me.txtCurrentDue.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtCurrentDue.SummaryGroup = "FamilyIDHeader"
        Me.txtCurrentDue.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtCurrentDue.Tag = ""
        Me.txtCurrentDue.Text = Nothing
        Me.txtCurrentDue.Top = 0.25!
        Me.txtCurrentDue.Width = 1.229167!
        '
        'Label11
        '
        Me.Label11.Height = 0.1979167!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.0!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Current Charges:"
        Me.Label11.Top = 0.25!
        Me.Label11.Width = 1.21875!
        '
        'txtPriorCharges
        '
        Me.txtPriorCharges.DataField = "PriorCharges"
        Me.txtPriorCharges.Height = 0.2083333!
        Me.txtPriorCharges.Left = 6.24!
        Me.txtPriorCharges.Name = "txtPriorCharges"
        Me.txtPriorCharges.OutputFormat = resources.GetString("txtPriorCharges.OutputFormat")
        Me.txtPriorCharges.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtPriorCharges.SummaryGroup = "FamilyIDHeader"
        Me.txtPriorCharges.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtPriorCharges.Tag = ""
        Me.txtPriorCharges.Text = Nothing
        Me.txtPriorCharges.Top = 0.008!
        Me.txtPriorCharges.Width = 1.229167!
        '
        'Label12
        '
        Me.Label12.Height = 0.1979167!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.0!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Prior Charges:"
        Me.Label12.Top = 0.00833332!
        Me.Label12.Width = 1.21875!
        '
        'Label13
        '
        Me.Label13.Height = 0.15625!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Center Name:"
        Me.Label13.Top = 2.833333!
        Me.Label13.Width = 0.75!
        '
        'Label14
        '
        Me.Label14.Height = 0.15625!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.08333334!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Delinquent fee payments will result in denial of child care services."
        Me.Label14.Top = 1.885417!
        Me.Label14.Width = 3.34375!
        '
        'Label15
        '
        Me.Label15.Height = 0.375!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.08333334!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "If you have questions about your fees, please call the Early Childhood Education Program office at" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(555) 555-0100 by the payment due date."
        Me.Label15.Top = 2.0625!
        Me.Label15.Width = 7.020833!
        '
        'Label17
        '
        Me.Label17.Height = 0.15625!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.08333334!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "FEE PAYMENT INSTRUCTIONS & POLICY"
        Me.Label17.Top = 0.03124999!
        Me.Label17.Width = 3.34375!
        '
        'Label18
        '
        Me.Label18.Height = 0.1666667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 4.708333!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label18.Tag = ""
        Me.Label18.Text = "UC Solbeno"
        Me.Label18.Top = 3.270833!
        Me.Label18.Width = 2.5!
        '
        'Label19
        '
        Me.Label19.Height = 0.1666667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 4.708333!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label19.Tag = ""
        Me.Label19.Text = "Residential and Student Services Programs "
        Me.Label19.Top = 3.4375!
        Me.Label19.Width = 2.5!
        '
        'Label20
        '
        Me.Label20.Height = 0.1666667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 4.708333!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Solbeno"
        Me.Label20.Top = 3.916667!
        Me.Label20.Width = 1.427083!
        '
        'Label21
        '
        Me.Label21.Height = 0.1666667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 6.145833!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "CA"
        Me.Label21.Top = 3.916667!
        Me.Label21.Width = 0.25!
        '
        'Label24
        '
        Me.Label24.Height = 0.1666667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 6.395833!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "99999-0000"
        Me.Label24.Top = 3.916667!
        Me.Label24.Width = 0.6666667!
        '
        'Label29
        '
        Me.Label29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Height = 0.1659722!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 4.416667!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Payment Due Date:"
        Me.Label29.Top = 2.625!
        Me.Label29.Width = 1.634722!
        '
        'Label30
        '
        Me.Label30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Height = 0.1659722!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 4.416667!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Total Amount Due:"
        Me.Label30.Top = 2.792361!
        Me.Label30.Width = 1.634722!
        '
        'txtPaymentDueDateIDF
        '
        Me.txtPaymentDueDateIDF.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPaymentDueDateIDF.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPaymentDueDateIDF.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPaymentDueDateIDF.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPaymentDueDateIDF.Height = 0.1652778!
        Me.txtPaymentDueDateIDF.Left = 6.052778!
        Me.txtPaymentDueDateIDF.Name = "txtPaymentDueDateIDF"
        Me.txtPaymentDueDateIDF.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.txtPaymentDueDateIDF.Tag = ""
        Me.txtPaymentDueDateIDF.Text = "=[Forms]![frptFamilyFeeStatement_TaldaNix]![txtDueDate]"
        Me.txtPaymentDueDateIDF.Top = 2.625695!
        Me.txtPaymentDueDateIDF.Width = 1.415972!
        '
        'txtTotalAmountDueIDF
        '
        Me.txtTotalAmountDueIDF.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalAmountDueIDF.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalAmountDueIDF.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalAmountDueIDF.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalAmountDueIDF.Height = 0.1652778!
        Me.txtTotalAmountDueIDF.Left = 6.052778!
        Me.txtTotalAmountDueIDF.Name = "txtTotalAmountDueIDF"
        Me.txtTotalAmountDueIDF.OutputFormat = resources.GetString("txtTotalAmountDueIDF.OutputFormat")
        Me.txtTotalAmountDueIDF.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.txtTotalAmountDueIDF.Tag = ""
        Me.txtTotalAmountDueIDF.Text = Nothing
        Me.txtTotalAmountDueIDF.Top = 2.792361!
        Me.txtTotalAmountDueIDF.Width = 1.415972!
        '
        'Label31
        '
        Me.Label31.Height = 0.15625!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 4.708333!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Housing Cashier's Office "
        Me.Label31.Top = 3.604167!
        Me.Label31.Width = 2.5!
        '
        'Label32
        '
        Me.Label32.Height = 0.15625!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 4.708333!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "100 Example Street"
        Me.Label32.Top = 3.760417!
        Me.Label32.Width = 2.489583!
        '
        'FamilyFeeStatementReport_TaldaNix
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyFeeStatement_TaldaNix]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.521!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.Stub)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblParentFees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartingPage, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtCredits_PPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCityStZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildNames, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrentDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentDueDateIDF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalAmountDueIDF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lblParentFees As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtStatementPeriod As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPageFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStartingPage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Stub As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyCityStZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAccount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCityStZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildNames As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line45 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text130 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label131 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTotalDue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblAmountDue As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCurrentDue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPriorCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPaymentDueDateIDF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalAmountDueIDF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDate As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents txtCredits_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
