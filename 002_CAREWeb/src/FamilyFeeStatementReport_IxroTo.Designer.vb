<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyFeeStatementReport_IxroTo
    Inherits GrapeCity.ActiveReports.SectionReport

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyFeeStatementReport_IxroTo))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStatementPeriod = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCredit_total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Block = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblEnclosed = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line67 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line129 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAgencyNameF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddressF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyIdF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label137 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPPDueDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPaymentPlayDue = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramIDF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPPAmount = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPPAmountLine = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtBalanceDueDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label162 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFinalTotalDue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblAmountDue = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFinalCurrentCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFinalPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label154 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilynameF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddressF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyCityF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentPlanDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblPPVerbage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPPlan = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPriorCharges_PPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCharges_PPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCurrCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentPlanHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PaymentPlanFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCredit_total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEnclosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyNameF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddressF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyIdF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPPDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPaymentPlayDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramIDF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBalanceDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalTotalDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalCurrentCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilynameF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddressF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCityF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentPlanDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPVerbage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorCharges_PPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCharges_PPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label73, Me.txtStartDate, Me.txtStopDate, Me.Label6, Me.txtStatementPeriod, Me.txtAgencyName, Me.txtAgencyAddress, Me.txtAgencyCityStZip, Me.txtAgencyPhone, Me.Label43, Me.txtDate})
        Me.PageHeader.Height = 1.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label73
        '
        Me.Label73.Height = 0.4166667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.0!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Navy; font-family: Times New Roman; font-size: 24pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: center"
        Me.Label73.Tag = ""
        Me.Label73.Text = "Family Fee Statement"
        Me.Label73.Top = 0.0!
        Me.Label73.Width = 7.5!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StatementStart"
        Me.txtStartDate.Height = 0.1666667!
        Me.txtStartDate.Left = 0.4166667!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Style = "background-color: #00CCFF; color: Black; font-family: Times New Roman; font-weig" &
    "ht: bold; text-align: center"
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
        'txtAgencyName
        '
        Me.txtAgencyName.CanGrow = False
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 0.04166667!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyName.Tag = "Source=AgencyName"
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.2916667!
        Me.txtAgencyName.Width = 1.958333!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.CanGrow = False
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 0.04166667!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyAddress.Tag = "Source=AgencyAddress"
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 0.4583333!
        Me.txtAgencyAddress.Width = 1.958333!
        '
        'txtAgencyCityStZip
        '
        Me.txtAgencyCityStZip.CanGrow = False
        Me.txtAgencyCityStZip.DataField = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Height = 0.1666667!
        Me.txtAgencyCityStZip.Left = 0.04166667!
        Me.txtAgencyCityStZip.Name = "txtAgencyCityStZip"
        Me.txtAgencyCityStZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyCityStZip.Tag = "Source=AgencyCityStateZip"
        Me.txtAgencyCityStZip.Text = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Top = 0.625!
        Me.txtAgencyCityStZip.Width = 1.958333!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.CanGrow = False
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 0.04166667!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyPhone.Tag = "Source=AgencyPhone"
        Me.txtAgencyPhone.Text = "AgencyPhone"
        Me.txtAgencyPhone.Top = 0.7916667!
        Me.txtAgencyPhone.Width = 1.958333!
        '
        'Label43
        '
        Me.Label43.Height = 0.2083333!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.04166667!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Agency Information"
        Me.Label43.Top = 0.08333334!
        Me.Label43.Width = 1.322917!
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
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceID, Me.txtInvoiceDate, Me.txtDescription, Me.txtCharges, Me.txtCredit, Me.txtBalance, Me.txtPrior, Me.txtCurrent, Me.txtTotal, Me.txtFeeStartDate, Me.txtFeeStopDate, Me.TextBox1, Me.txtCredit_total})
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
        Me.txtInvoiceID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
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
        Me.txtCharges.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right"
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
        Me.txtCredit.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right"
        Me.txtCredit.Tag = ""
        Me.txtCredit.Text = "Credit"
        Me.txtCredit.Top = 0.01041667!
        Me.txtCredit.Width = 0.9166667!
        '
        'txtBalance
        '
        Me.txtBalance.DataField = "Balance"
        Me.txtBalance.DistinctField = "Balance"
        Me.txtBalance.Height = 0.1979167!
        Me.txtBalance.Left = 6.541667!
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.OutputFormat = resources.GetString("txtBalance.OutputFormat")
        Me.txtBalance.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right"
        Me.txtBalance.SummaryGroup = "FamilyIDHeader"
        Me.txtBalance.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtBalance.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtBalance.Tag = ""
        Me.txtBalance.Text = "Balance"
        Me.txtBalance.Top = 0.01041667!
        Me.txtBalance.Width = 0.9166667!
        '
        'txtPrior
        '
        Me.txtPrior.DataField = "Charges"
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
        Me.txtFeeStartDate.Left = 4.916667!
        Me.txtFeeStartDate.Name = "txtFeeStartDate"
        Me.txtFeeStartDate.Style = "background-color: #FF99CC; color: Black; font-family: Times New Roman; font-weig" &
    "ht: normal; text-align: left"
        Me.txtFeeStartDate.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtFeeStartDate.Tag = ""
        Me.txtFeeStartDate.Text = "InvoiceDate"
        Me.txtFeeStartDate.Top = 0.01041667!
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
        'TextBox1
        '
        Me.TextBox1.DataField = "AgencyCityStZip"
        Me.TextBox1.Height = 0.1150001!
        Me.TextBox1.Left = 3.5!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.TextBox1.Tag = "Source=AgencyCityStateZip"
        Me.TextBox1.Text = "AgencyCityStZip"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = 2.5!
        '
        'txtCredit_total
        '
        Me.txtCredit_total.DataField = "Credit"
        Me.txtCredit_total.DistinctField = "Credit"
        Me.txtCredit_total.Height = 0.1979167!
        Me.txtCredit_total.Left = 3.291667!
        Me.txtCredit_total.Name = "txtCredit_total"
        Me.txtCredit_total.OutputFormat = resources.GetString("txtCredit_total.OutputFormat")
        Me.txtCredit_total.Style = "background-color: Cyan; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right"
        Me.txtCredit_total.SummaryGroup = "FamilyIDHeader"
        Me.txtCredit_total.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.[Group]
        Me.txtCredit_total.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtCredit_total.Tag = ""
        Me.txtCredit_total.Text = "Credit"
        Me.txtCredit_total.Top = 0.005208284!
        Me.txtCredit_total.Visible = False
        Me.txtCredit_total.Width = 0.9166667!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'Block
        '
        Me.Block.BackColor = System.Drawing.Color.White
        Me.Block.Height = 3.083333!
        Me.Block.Left = 0.0!
        Me.Block.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Block.Name = "Block"
        Me.Block.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Block.Tag = ""
        Me.Block.Top = 0.0!
        Me.Block.Width = 7.5!
        '
        'lblEnclosed
        '
        Me.lblEnclosed.Height = 0.2083333!
        Me.lblEnclosed.HyperLink = Nothing
        Me.lblEnclosed.Left = 4.333333!
        Me.lblEnclosed.Name = "lblEnclosed"
        Me.lblEnclosed.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: right"
        Me.lblEnclosed.Tag = ""
        Me.lblEnclosed.Text = "Total Amount Enclosed:"
        Me.lblEnclosed.Top = 1.833333!
        Me.lblEnclosed.Width = 1.604167!
        '
        'Line67
        '
        Me.Line67.Height = 0.0!
        Me.Line67.Left = 5.947917!
        Me.Line67.LineWeight = 2.0!
        Me.Line67.Name = "Line67"
        Me.Line67.Tag = ""
        Me.Line67.Top = 2.041667!
        Me.Line67.Width = 1.416666!
        Me.Line67.X1 = 5.947917!
        Me.Line67.X2 = 7.364583!
        Me.Line67.Y1 = 2.041667!
        Me.Line67.Y2 = 2.041667!
        '
        'Line129
        '
        Me.Line129.Height = 0.0!
        Me.Line129.Left = 0.0!
        Me.Line129.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line129.LineWeight = 0.0!
        Me.Line129.Name = "Line129"
        Me.Line129.Tag = ""
        Me.Line129.Top = 1.416667!
        Me.Line129.Width = 7.5!
        Me.Line129.X1 = 0.0!
        Me.Line129.X2 = 7.5!
        Me.Line129.Y1 = 1.416667!
        Me.Line129.Y2 = 1.416667!
        '
        'txtAgencyNameF
        '
        Me.txtAgencyNameF.CanGrow = False
        Me.txtAgencyNameF.DataField = "AgencyName"
        Me.txtAgencyNameF.Height = 0.1666667!
        Me.txtAgencyNameF.Left = 4.708333!
        Me.txtAgencyNameF.Name = "txtAgencyNameF"
        Me.txtAgencyNameF.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAgencyNameF.Tag = "Source=AgencyName"
        Me.txtAgencyNameF.Text = "AgencyName"
        Me.txtAgencyNameF.Top = 2.458333!
        Me.txtAgencyNameF.Width = 2.5!
        '
        'txtAgencyAddressF
        '
        Me.txtAgencyAddressF.CanGrow = False
        Me.txtAgencyAddressF.DataField = "AgencyAddress"
        Me.txtAgencyAddressF.Height = 0.1666667!
        Me.txtAgencyAddressF.Left = 4.708333!
        Me.txtAgencyAddressF.Name = "txtAgencyAddressF"
        Me.txtAgencyAddressF.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAgencyAddressF.Tag = "Source=AgencyAddress"
        Me.txtAgencyAddressF.Text = "AgencyAddress"
        Me.txtAgencyAddressF.Top = 2.625!
        Me.txtAgencyAddressF.Width = 2.5!
        '
        'txtAgencyCityF
        '
        Me.txtAgencyCityF.CanGrow = False
        Me.txtAgencyCityF.DataField = "AgencyCityStZip"
        Me.txtAgencyCityF.Height = 0.1666667!
        Me.txtAgencyCityF.Left = 4.708333!
        Me.txtAgencyCityF.Name = "txtAgencyCityF"
        Me.txtAgencyCityF.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAgencyCityF.Tag = "Source=AgencyCityStateZip"
        Me.txtAgencyCityF.Text = "AgencyCityStZip"
        Me.txtAgencyCityF.Top = 2.791667!
        Me.txtAgencyCityF.Width = 2.5!
        '
        'txtFamilyIdF
        '
        Me.txtFamilyIdF.DataField = "FamilyID"
        Me.txtFamilyIdF.Height = 0.1666667!
        Me.txtFamilyIdF.Left = 1.0!
        Me.txtFamilyIdF.Name = "txtFamilyIdF"
        Me.txtFamilyIdF.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.txtFamilyIdF.Tag = "Source=FamilyID"
        Me.txtFamilyIdF.Text = "FamilyID"
        Me.txtFamilyIdF.Top = 1.583333!
        Me.txtFamilyIdF.Width = 0.7083333!
        '
        'Label137
        '
        Me.Label137.Height = 0.15625!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 0.25!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label137.Tag = ""
        Me.Label137.Text = "Family ID:"
        Me.Label137.Top = 1.583333!
        Me.Label137.Width = 0.7083333!
        '
        'txtPPDueDate
        '
        Me.txtPPDueDate.DataField = "PaymentPlanDate"
        Me.txtPPDueDate.Height = 0.2083333!
        Me.txtPPDueDate.Left = 3.333333!
        Me.txtPPDueDate.Name = "txtPPDueDate"
        Me.txtPPDueDate.OutputFormat = resources.GetString("txtPPDueDate.OutputFormat")
        Me.txtPPDueDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtPPDueDate.Tag = ""
        Me.txtPPDueDate.Text = "PaymentPlanDate"
        Me.txtPPDueDate.Top = 1.583333!
        Me.txtPPDueDate.Width = 0.9166667!
        '
        'lblPaymentPlayDue
        '
        Me.lblPaymentPlayDue.Height = 0.1979167!
        Me.lblPaymentPlayDue.HyperLink = Nothing
        Me.lblPaymentPlayDue.Left = 1.792!
        Me.lblPaymentPlayDue.Name = "lblPaymentPlayDue"
        Me.lblPaymentPlayDue.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.lblPaymentPlayDue.Tag = ""
        Me.lblPaymentPlayDue.Text = "Payment Plan Due By:"
        Me.lblPaymentPlayDue.Top = 1.583333!
        Me.lblPaymentPlayDue.Width = 1.541334!
        '
        'txtProgramIDF
        '
        Me.txtProgramIDF.DataField = "ProgramID"
        Me.txtProgramIDF.Height = 0.1666667!
        Me.txtProgramIDF.Left = 1.0!
        Me.txtProgramIDF.Name = "txtProgramIDF"
        Me.txtProgramIDF.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; ddo-char-set: 1"
        Me.txtProgramIDF.Tag = ""
        Me.txtProgramIDF.Text = "ProgramID"
        Me.txtProgramIDF.Top = 1.75!
        Me.txtProgramIDF.Width = 0.7083333!
        '
        'Label141
        '
        Me.Label141.Height = 0.15625!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 0.25!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label141.Tag = ""
        Me.Label141.Text = "Program ID:"
        Me.Label141.Top = 1.75!
        Me.Label141.Width = 0.7083333!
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
        'txtBalanceDueDate
        '
        Me.txtBalanceDueDate.DataField = "StatementStop"
        Me.txtBalanceDueDate.Height = 0.2083333!
        Me.txtBalanceDueDate.Left = 3.333333!
        Me.txtBalanceDueDate.Name = "txtBalanceDueDate"
        Me.txtBalanceDueDate.OutputFormat = resources.GetString("txtBalanceDueDate.OutputFormat")
        Me.txtBalanceDueDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtBalanceDueDate.Tag = ""
        Me.txtBalanceDueDate.Text = "StatementStop"
        Me.txtBalanceDueDate.Top = 1.791667!
        Me.txtBalanceDueDate.Width = 0.9166667!
        '
        'Label162
        '
        Me.Label162.Height = 0.2083333!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 2.208333!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.Label162.Tag = ""
        Me.Label162.Text = "Balance Due By:"
        Me.Label162.Top = 1.791667!
        Me.Label162.Width = 1.125!
        '
        'txtFinalTotalDue
        '
        Me.txtFinalTotalDue.Height = 0.2083333!
        Me.txtFinalTotalDue.Left = 6.0!
        Me.txtFinalTotalDue.Name = "txtFinalTotalDue"
        Me.txtFinalTotalDue.OutputFormat = resources.GetString("txtFinalTotalDue.OutputFormat")
        Me.txtFinalTotalDue.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; d" &
    "do-char-set: 1"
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
        Me.lblAmountDue.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.lblAmountDue.Tag = ""
        Me.lblAmountDue.Text = "Total Amount Due:"
        Me.lblAmountDue.Top = 0.5!
        Me.lblAmountDue.Width = 2.541667!
        '
        'txtFinalCurrentCharges
        '
        Me.txtFinalCurrentCharges.DataField = "CurrentCharges"
        Me.txtFinalCurrentCharges.Height = 0.2083333!
        Me.txtFinalCurrentCharges.Left = 6.042!
        Me.txtFinalCurrentCharges.Name = "txtFinalCurrentCharges"
        Me.txtFinalCurrentCharges.OutputFormat = resources.GetString("txtFinalCurrentCharges.OutputFormat")
        Me.txtFinalCurrentCharges.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; d" &
    "do-char-set: 1"
        Me.txtFinalCurrentCharges.SummaryGroup = "FamilyIDHeader"
        Me.txtFinalCurrentCharges.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtFinalCurrentCharges.Tag = ""
        Me.txtFinalCurrentCharges.Text = Nothing
        Me.txtFinalCurrentCharges.Top = 0.25!
        Me.txtFinalCurrentCharges.Width = 1.374001!
        '
        'Label127
        '
        Me.Label127.Height = 0.1979167!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 4.416667!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.Label127.Tag = ""
        Me.Label127.Text = "Current Charges:"
        Me.Label127.Top = 0.25!
        Me.Label127.Width = 1.583333!
        '
        'txtFinalPriorCharges
        '
        Me.txtFinalPriorCharges.DataField = "PriorCharges"
        Me.txtFinalPriorCharges.Height = 0.2083333!
        Me.txtFinalPriorCharges.Left = 6.0!
        Me.txtFinalPriorCharges.Name = "txtFinalPriorCharges"
        Me.txtFinalPriorCharges.OutputFormat = resources.GetString("txtFinalPriorCharges.OutputFormat")
        Me.txtFinalPriorCharges.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtFinalPriorCharges.Tag = ""
        Me.txtFinalPriorCharges.Text = "PriorCharges"
        Me.txtFinalPriorCharges.Top = 0.0!
        Me.txtFinalPriorCharges.Width = 1.416667!
        '
        'Label154
        '
        Me.Label154.Height = 0.1979167!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 4.416667!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.Label154.Tag = ""
        Me.Label154.Text = "Prior Charges:"
        Me.Label154.Top = 0.0!
        Me.Label154.Width = 1.583333!
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.CanGrow = False
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label22, Me.Label23, Me.Label25, Me.Label26, Me.Label27, Me.txtProgram, Me.Label30, Me.txtFamilyID, Me.Label35, Me.txtSpecialistName, Me.Label37, Me.Line45, Me.Label28, Me.txtFamilynameF, Me.txtFamilyAddressF, Me.txtFamilyCityF, Me.txtPaymentPlanDate, Me.txtPriorCharges})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 2.7083!
        Me.FamilyIDHeader.KeepTogether = True
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label22
        '
        Me.Label22.Height = 0.2291667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.9170001!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Date"
        Me.Label22.Top = 2.458!
        Me.Label22.Width = 0.6666667!
        '
        'Label23
        '
        Me.Label23.Height = 0.2291667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.0!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Invoice #"
        Me.Label23.Top = 2.458333!
        Me.Label23.Width = 0.6979167!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 1.875!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Description"
        Me.Label25.Top = 2.458333!
        Me.Label25.Width = 2.458333!
        '
        'Label26
        '
        Me.Label26.Height = 0.2083333!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 6.458333!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Balance"
        Me.Label26.Top = 2.458333!
        Me.Label26.Width = 0.9166667!
        '
        'Label27
        '
        Me.Label27.Height = 0.2083333!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 4.375!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Charges"
        Me.Label27.Top = 2.458333!
        Me.Label27.Width = 0.9166667!
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "ProgramID"
        Me.txtProgram.Height = 0.1666667!
        Me.txtProgram.Left = 6.75!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtProgram.Tag = "Source=ProgramID"
        Me.txtProgram.Text = "ProgramID"
        Me.txtProgram.Top = 0.2916667!
        Me.txtProgram.Width = 0.625!
        '
        'Label30
        '
        Me.Label30.Height = 0.1666667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 5.958333!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Program ID:"
        Me.Label30.Top = 0.2916667!
        Me.Label30.Width = 0.71875!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 6.75!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = "Source=familyID"
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.08333334!
        Me.txtFamilyID.Width = 0.625!
        '
        'Label35
        '
        Me.Label35.Height = 0.1666667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 5.958333!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Family ID:"
        Me.Label35.Top = 0.08333334!
        Me.Label35.Width = 0.71875!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.CanGrow = False
        Me.txtSpecialistName.DataField = "SpecialistName"
        Me.txtSpecialistName.Height = 0.1666667!
        Me.txtSpecialistName.Left = 0.04166668!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-wrap-mode: nowrap"
        Me.txtSpecialistName.Tag = "Source=SpecialistName"
        Me.txtSpecialistName.Text = "SpecialistName"
        Me.txtSpecialistName.Top = 1.958333!
        Me.txtSpecialistName.Width = 2.625333!
        '
        'Label37
        '
        Me.Label37.Height = 0.2083333!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.04166668!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Family Specialist"
        Me.Label37.Top = 1.75!
        Me.Label37.Width = 1.25!
        '
        'Line45
        '
        Me.Line45.AnchorBottom = True
        Me.Line45.Height = 0.0!
        Me.Line45.Left = 0.0!
        Me.Line45.LineWeight = 0.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 2.346!
        Me.Line45.Width = 7.458333!
        Me.Line45.X1 = 0.0!
        Me.Line45.X2 = 7.458333!
        Me.Line45.Y1 = 2.346!
        Me.Line45.Y2 = 2.346!
        '
        'Label28
        '
        Me.Label28.Height = 0.2083333!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 5.458333!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Credits"
        Me.Label28.Top = 2.458333!
        Me.Label28.Width = 0.9166667!
        '
        'txtFamilynameF
        '
        Me.txtFamilynameF.CanGrow = False
        Me.txtFamilynameF.DataField = "FamilyName"
        Me.txtFamilynameF.Height = 0.1666667!
        Me.txtFamilynameF.Left = 0.04166668!
        Me.txtFamilynameF.Name = "txtFamilynameF"
        Me.txtFamilynameF.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; " &
    "white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtFamilynameF.Tag = "Source=FamilyName"
        Me.txtFamilynameF.Text = "FamilyName"
        Me.txtFamilynameF.Top = 0.9270833!
        Me.txtFamilynameF.Width = 2.864333!
        '
        'txtFamilyAddressF
        '
        Me.txtFamilyAddressF.CanGrow = False
        Me.txtFamilyAddressF.DataField = "FamilyAddress"
        Me.txtFamilyAddressF.Height = 0.1666667!
        Me.txtFamilyAddressF.Left = 0.04166668!
        Me.txtFamilyAddressF.Name = "txtFamilyAddressF"
        Me.txtFamilyAddressF.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; " &
    "white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtFamilyAddressF.Tag = "Source=FamilyAddress"
        Me.txtFamilyAddressF.Text = "FamilyAddress"
        Me.txtFamilyAddressF.Top = 1.09375!
        Me.txtFamilyAddressF.Width = 2.864333!
        '
        'txtFamilyCityF
        '
        Me.txtFamilyCityF.CanGrow = False
        Me.txtFamilyCityF.DataField = "FamilyCityStateZip"
        Me.txtFamilyCityF.Height = 0.1666667!
        Me.txtFamilyCityF.Left = 0.04166668!
        Me.txtFamilyCityF.Name = "txtFamilyCityF"
        Me.txtFamilyCityF.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; " &
    "white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtFamilyCityF.Tag = "Source=FamilyCityStateZip"
        Me.txtFamilyCityF.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.txtFamilyCityF.Top = 1.260417!
        Me.txtFamilyCityF.Width = 2.864333!
        '
        'txtPaymentPlanDate
        '
        Me.txtPaymentPlanDate.DataField = "PaymentPlanDate"
        Me.txtPaymentPlanDate.Height = 0.2083333!
        Me.txtPaymentPlanDate.Left = 3.812667!
        Me.txtPaymentPlanDate.Name = "txtPaymentPlanDate"
        Me.txtPaymentPlanDate.Style = "background-color: #FFCC99; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: left"
        Me.txtPaymentPlanDate.Tag = ""
        Me.txtPaymentPlanDate.Text = "PaymentPlanDate"
        Me.txtPaymentPlanDate.Top = 1.364567!
        Me.txtPaymentPlanDate.Visible = False
        Me.txtPaymentPlanDate.Width = 0.7083333!
        '
        'txtPriorCharges
        '
        Me.txtPriorCharges.DataField = "PriorCharges"
        Me.txtPriorCharges.Height = 0.1979167!
        Me.txtPriorCharges.Left = 2.979!
        Me.txtPriorCharges.Name = "txtPriorCharges"
        Me.txtPriorCharges.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right"
        Me.txtPriorCharges.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtPriorCharges.Tag = ""
        Me.txtPriorCharges.Text = "PriorCharges"
        Me.txtPriorCharges.Top = 1.3649!
        Me.txtPriorCharges.Visible = False
        Me.txtPriorCharges.Width = 0.6770001!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Block, Me.lblEnclosed, Me.Line67, Me.Line129, Me.txtAgencyNameF, Me.txtAgencyAddressF, Me.txtAgencyCityF, Me.txtFamilyIdF, Me.Label137, Me.txtPPDueDate, Me.lblPaymentPlayDue, Me.txtProgramIDF, Me.Label141, Me.lblPPAmount, Me.lblPPAmountLine, Me.txtBalanceDueDate, Me.Label162, Me.txtFinalTotalDue, Me.lblAmountDue, Me.txtFinalCurrentCharges, Me.Label127, Me.txtFinalPriorCharges, Me.Label154})
        Me.FamilyIDFooter.Height = 3.083333!
        Me.FamilyIDFooter.KeepTogether = True
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        Me.FamilyIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.FamilyIDFooter.PrintAtBottom = True
        '
        'lblPPVerbage
        '
        Me.lblPPVerbage.Height = 0.2083333!
        Me.lblPPVerbage.Left = 0.0!
        Me.lblPPVerbage.Name = "lblPPVerbage"
        Me.lblPPVerbage.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.lblPPVerbage.Tag = ""
        Me.lblPPVerbage.Text = "=""You agreed to the following payment plan to bring your delinquent family fee a" &
    "mount of "" & Format(IIf([txtPrior]>0,[txtPrior],[txtCurrent]),""$#.00"") & "" to $0 " &
    "by "" & [txtPaymentPlanDate] & ""."""
        Me.lblPPVerbage.Top = 0.25!
        Me.lblPPVerbage.Width = 7.416667!
        '
        'lblPPlan
        '
        Me.lblPPlan.Height = 0.2083333!
        Me.lblPPlan.HyperLink = Nothing
        Me.lblPPlan.Left = 0.0!
        Me.lblPPlan.Name = "lblPPlan"
        Me.lblPPlan.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.lblPPlan.Tag = ""
        Me.lblPPlan.Text = "Payment Plan"
        Me.lblPPlan.Top = 0.0!
        Me.lblPPlan.Width = 0.9375!
        '
        'txtPriorCharges_PPlan
        '
        Me.txtPriorCharges_PPlan.DataField = "PriorCharges"
        Me.txtPriorCharges_PPlan.DistinctField = ""
        Me.txtPriorCharges_PPlan.Height = 0.1979167!
        Me.txtPriorCharges_PPlan.Left = 2.584!
        Me.txtPriorCharges_PPlan.Name = "txtPriorCharges_PPlan"
        Me.txtPriorCharges_PPlan.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.txtPriorCharges_PPlan.SummaryGroup = ""
        Me.txtPriorCharges_PPlan.Tag = ""
        Me.txtPriorCharges_PPlan.Text = "PriorCharges"
        Me.txtPriorCharges_PPlan.Top = 0.01000001!
        Me.txtPriorCharges_PPlan.Visible = False
        Me.txtPriorCharges_PPlan.Width = 0.5416667!
        '
        'txtCharges_PPlan
        '
        Me.txtCharges_PPlan.DataField = "Charges"
        Me.txtCharges_PPlan.DistinctField = ""
        Me.txtCharges_PPlan.Height = 0.1979167!
        Me.txtCharges_PPlan.Left = 3.5!
        Me.txtCharges_PPlan.Name = "txtCharges_PPlan"
        Me.txtCharges_PPlan.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.txtCharges_PPlan.SummaryGroup = ""
        Me.txtCharges_PPlan.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCharges_PPlan.Tag = ""
        Me.txtCharges_PPlan.Text = "=IIf([InvoiceDate]>=[txtStartDate],[Balance],0)"
        Me.txtCharges_PPlan.Top = 0.008000001!
        Me.txtCharges_PPlan.Visible = False
        Me.txtCharges_PPlan.Width = 0.5416667!
        '
        'txtCurrCharges
        '
        Me.txtCurrCharges.DataField = "CurrentCharges"
        Me.txtCurrCharges.DistinctField = ""
        Me.txtCurrCharges.Height = 0.1979167!
        Me.txtCurrCharges.Left = 4.333!
        Me.txtCurrCharges.Name = "txtCurrCharges"
        Me.txtCurrCharges.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.txtCurrCharges.SummaryGroup = ""
        Me.txtCurrCharges.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCurrCharges.Tag = ""
        Me.txtCurrCharges.Text = "=IIf([InvoiceDate]>=[txtStartDate],[Balance],0)"
        Me.txtCurrCharges.Top = 0.01000001!
        Me.txtCurrCharges.Visible = False
        Me.txtCurrCharges.Width = 0.5416667!
        '
        'PaymentPlanHeader
        '
        Me.PaymentPlanHeader.Height = 0.0!
        Me.PaymentPlanHeader.Name = "PaymentPlanHeader"
        '
        'PaymentPlanFooter
        '
        Me.PaymentPlanFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblPPVerbage, Me.lblPPlan, Me.txtPriorCharges_PPlan, Me.txtCharges_PPlan, Me.txtCurrCharges})
        Me.PaymentPlanFooter.Height = 0.5!
        Me.PaymentPlanFooter.Name = "PaymentPlanFooter"
        '
        'FamilyFeeStatementReport_IxroTo
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERep" &
    "orts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyFeeStatement]"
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" &
            "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCredit_total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEnclosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyNameF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddressF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyIdF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPPDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPaymentPlayDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramIDF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBalanceDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalTotalDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalCurrentCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilynameF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddressF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCityF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentPlanDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPVerbage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorCharges_PPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCharges_PPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrCharges, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtStatementPeriod As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyCityStZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblEnclosed As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line67 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line129 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtAgencyNameF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyAddressF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyCityF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyIdF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label137 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtPPDueDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label139 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProgramIDF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label141 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblPPAmount As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblPPAmountLine As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtBalanceDueDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label162 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFinalTotalDue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblAmountDue As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFinalCurrentCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFinalPriorCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label154 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Block As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line45 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilynameF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyAddressF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyCityF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPPVerbage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPPlan As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDate As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblPaymentPlayDue As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPaymentPlanDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPriorCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPriorCharges_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCharges_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCurrCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCredit_total As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PaymentPlanHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PaymentPlanFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
