<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyFeeStatementReport

    Inherits GrapeCity.ActiveReports.SectionReport

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyFeeStatementReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStatementPeriod = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtInvoiceID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtInvoiceDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCredit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBalance = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrior = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCurrent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.lblEnclosed = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line67 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line129 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAgencyNameF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyAddressF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyCityF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyIdF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label137 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPPDueDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPPDueDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilynameF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddressF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyCityF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtPaymentPlanDate_PageFooter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentPlanHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PaymentPlanFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PaymentPlan = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPPVerbage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentPlanDate_Footer = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPriorCharges_PPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCurrentCharges_PPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCredit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEnclosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyNameF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyAddressF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyCityF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyIdF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPPDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilynameF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddressF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCityF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentPlanDate_PageFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPPVerbage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentPlanDate_Footer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorCharges_PPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrentCharges_PPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label73, Me.Label6, Me.txtStatementPeriod, Me.txtDate})
        Me.PageHeader.Height = 0.6666667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label73
        '
        Me.Label73.Height = 0.4166667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.042!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Navy; font-family: Times New Roman; font-size: 24pt; font-style: italic; font" &
    "-weight: bold; text-align: center"
        Me.Label73.Tag = ""
        Me.Label73.Text = "Family Fee Statement"
        Me.Label73.Top = 0.0!
        Me.Label73.Width = 7.5!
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
        Me.txtStatementPeriod.Style = "background-color: White; color: #333399; font-size: 12pt; font-style: italic; fon" &
    "t-weight: bold; text-align: center"
        Me.txtStatementPeriod.Tag = ""
        Me.txtStatementPeriod.Text = "=""From "" & [StatementStart] & "" To "" & [StatementStop]"
        Me.txtStatementPeriod.Top = 0.4166667!
        Me.txtStatementPeriod.Width = 7.5!
        '
        'txtDate
        '
        Me.txtDate.FormatString = "{RunDateTime:M/d/yyyy}"
        Me.txtDate.Height = 0.1667!
        Me.txtDate.Left = 6.709!
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Style = "font-size: 8pt"
        Me.txtDate.Top = 0.0!
        Me.txtDate.Width = 0.7083!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceID, Me.txtInvoiceDate, Me.txtDescription, Me.txtCharges, Me.txtCredit, Me.txtBalance, Me.txtPrior, Me.txtCurrent})
        Me.Detail.Height = 0.1979167!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtInvoiceID
        '
        Me.txtInvoiceID.DataField = "InvoiceID"
        Me.txtInvoiceID.Height = 0.1979167!
        Me.txtInvoiceID.Left = 0.04166667!
        Me.txtInvoiceID.Name = "txtInvoiceID"
        Me.txtInvoiceID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtInvoiceID.Tag = ""
        Me.txtInvoiceID.Text = "InvoiceID"
        Me.txtInvoiceID.Top = 0.0!
        Me.txtInvoiceID.Width = 0.8333333!
        '
        'txtInvoiceDate
        '
        Me.txtInvoiceDate.DataField = "InvoiceDateChar"
        Me.txtInvoiceDate.Height = 0.1979167!
        Me.txtInvoiceDate.Left = 0.9166667!
        Me.txtInvoiceDate.Name = "txtInvoiceDate"
        Me.txtInvoiceDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: center"
        Me.txtInvoiceDate.Tag = ""
        Me.txtInvoiceDate.Text = "InvoiceDateChar"
        Me.txtInvoiceDate.Top = 0.0!
        Me.txtInvoiceDate.Width = 0.625!
        '
        'txtDescription
        '
        Me.txtDescription.DataField = "Description"
        Me.txtDescription.Height = 0.1979167!
        Me.txtDescription.Left = 1.583333!
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtDescription.Tag = ""
        Me.txtDescription.Text = "Description"
        Me.txtDescription.Top = 0.0!
        Me.txtDescription.Width = 2.791667!
        '
        'txtCharges
        '
        Me.txtCharges.DataField = "Charges"
        Me.txtCharges.Height = 0.1979167!
        Me.txtCharges.Left = 4.416667!
        Me.txtCharges.Name = "txtCharges"
        Me.txtCharges.OutputFormat = resources.GetString("txtCharges.OutputFormat")
        Me.txtCharges.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right"
        Me.txtCharges.Tag = ""
        Me.txtCharges.Text = "Charges"
        Me.txtCharges.Top = 0.0!
        Me.txtCharges.Width = 0.9166667!
        '
        'txtCredit
        '
        Me.txtCredit.DataField = "Credit"
        Me.txtCredit.Height = 0.1979167!
        Me.txtCredit.Left = 5.458333!
        Me.txtCredit.Name = "txtCredit"
        Me.txtCredit.OutputFormat = resources.GetString("txtCredit.OutputFormat")
        Me.txtCredit.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right"
        Me.txtCredit.Tag = ""
        Me.txtCredit.Text = "Credit"
        Me.txtCredit.Top = 0.0!
        Me.txtCredit.Width = 0.9166667!
        '
        'txtBalance
        '
        Me.txtBalance.DataField = "Balance"
        Me.txtBalance.Height = 0.1979167!
        Me.txtBalance.Left = 6.5!
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.OutputFormat = resources.GetString("txtBalance.OutputFormat")
        Me.txtBalance.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: right"
        Me.txtBalance.SummaryGroup = "FamilyIDHeader"
        Me.txtBalance.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtBalance.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtBalance.Tag = ""
        Me.txtBalance.Text = "Balance"
        Me.txtBalance.Top = 0.0!
        Me.txtBalance.Width = 0.9166667!
        '
        'txtPrior
        '
        Me.txtPrior.DataField = "PriorCharges"
        Me.txtPrior.Height = 0.1979167!
        Me.txtPrior.Left = 2.208!
        Me.txtPrior.Name = "txtPrior"
        Me.txtPrior.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: n" &
    "ormal; text-align: left"
        Me.txtPrior.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtPrior.Tag = ""
        Me.txtPrior.Text = "PriorCharges"
        Me.txtPrior.Top = 0.0!
        Me.txtPrior.Visible = False
        Me.txtPrior.Width = 0.5416667!
        '
        'txtCurrent
        '
        Me.txtCurrent.DataField = "CurrentCharges"
        Me.txtCurrent.Height = 0.1979167!
        Me.txtCurrent.Left = 3.114!
        Me.txtCurrent.Name = "txtCurrent"
        Me.txtCurrent.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: n" &
    "ormal; text-align: left"
        Me.txtCurrent.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCurrent.Tag = ""
        Me.txtCurrent.Text = "CurrentCharges"
        Me.txtCurrent.Top = 0.0!
        Me.txtCurrent.Visible = False
        Me.txtCurrent.Width = 0.5416667!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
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
        Me.lblEnclosed.Top = 1.572666!
        Me.lblEnclosed.Width = 1.604167!
        '
        'Line67
        '
        Me.Line67.Height = 0.0!
        Me.Line67.Left = 5.947917!
        Me.Line67.LineWeight = 2.0!
        Me.Line67.Name = "Line67"
        Me.Line67.Tag = ""
        Me.Line67.Top = 1.781!
        Me.Line67.Width = 1.416666!
        Me.Line67.X1 = 5.947917!
        Me.Line67.X2 = 7.364583!
        Me.Line67.Y1 = 1.781!
        Me.Line67.Y2 = 1.781!
        '
        'Line129
        '
        Me.Line129.Height = 0.0!
        Me.Line129.Left = 0.0!
        Me.Line129.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line129.LineWeight = 0.0!
        Me.Line129.Name = "Line129"
        Me.Line129.Tag = ""
        Me.Line129.Top = 1.156!
        Me.Line129.Width = 7.5!
        Me.Line129.X1 = 0.0!
        Me.Line129.X2 = 7.5!
        Me.Line129.Y1 = 1.156!
        Me.Line129.Y2 = 1.156!
        '
        'txtAgencyNameF
        '
        Me.txtAgencyNameF.DataField = "AgencyName"
        Me.txtAgencyNameF.Height = 0.1666667!
        Me.txtAgencyNameF.Left = 4.708333!
        Me.txtAgencyNameF.Name = "txtAgencyNameF"
        Me.txtAgencyNameF.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.txtAgencyNameF.Tag = "Source=AgencyName"
        Me.txtAgencyNameF.Text = "AgencyName"
        Me.txtAgencyNameF.Top = 2.197666!
        Me.txtAgencyNameF.Width = 2.5!
        '
        'txtAgencyAddressF
        '
        Me.txtAgencyAddressF.DataField = "AgencyAddress"
        Me.txtAgencyAddressF.Height = 0.1666667!
        Me.txtAgencyAddressF.Left = 4.708333!
        Me.txtAgencyAddressF.Name = "txtAgencyAddressF"
        Me.txtAgencyAddressF.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.txtAgencyAddressF.Tag = "Source=AgencyAddress"
        Me.txtAgencyAddressF.Text = "AgencyAddress"
        Me.txtAgencyAddressF.Top = 2.364333!
        Me.txtAgencyAddressF.Width = 2.5!
        '
        'txtAgencyCityF
        '
        Me.txtAgencyCityF.DataField = "AgencyCityStZip"
        Me.txtAgencyCityF.Height = 0.1666667!
        Me.txtAgencyCityF.Left = 4.708333!
        Me.txtAgencyCityF.Name = "txtAgencyCityF"
        Me.txtAgencyCityF.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyCityF.Tag = "Source=AgencyCityStateZip"
        Me.txtAgencyCityF.Text = "AgencyCityStZip"
        Me.txtAgencyCityF.Top = 2.531!
        Me.txtAgencyCityF.Width = 2.5!
        '
        'txtFamilyIdF
        '
        Me.txtFamilyIdF.DataField = "FamilyID"
        Me.txtFamilyIdF.Height = 0.1666667!
        Me.txtFamilyIdF.Left = 1.0!
        Me.txtFamilyIdF.Name = "txtFamilyIdF"
        Me.txtFamilyIdF.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtFamilyIdF.Tag = "Source=FamilyID"
        Me.txtFamilyIdF.Text = "FamilyID"
        Me.txtFamilyIdF.Top = 1.333!
        Me.txtFamilyIdF.Width = 0.7083333!
        '
        'Label137
        '
        Me.Label137.Height = 0.156!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 0.25!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label137.Tag = ""
        Me.Label137.Text = "Family ID:"
        Me.Label137.Top = 1.344!
        Me.Label137.Width = 0.7083333!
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
        Me.txtPPDueDate.Top = 1.322666!
        Me.txtPPDueDate.Visible = False
        Me.txtPPDueDate.Width = 0.9166667!
        '
        'lblPPDueDate
        '
        Me.lblPPDueDate.Height = 0.1979167!
        Me.lblPPDueDate.HyperLink = Nothing
        Me.lblPPDueDate.Left = 1.708!
        Me.lblPPDueDate.Name = "lblPPDueDate"
        Me.lblPPDueDate.Style = "color: Black; font-weight: normal; text-align: right"
        Me.lblPPDueDate.Tag = ""
        Me.lblPPDueDate.Text = "Payment Plan Due By:"
        Me.lblPPDueDate.Top = 1.322666!
        Me.lblPPDueDate.Width = 1.625334!
        '
        'txtProgramIDF
        '
        Me.txtProgramIDF.DataField = "ProgramID"
        Me.txtProgramIDF.Height = 0.1666667!
        Me.txtProgramIDF.Left = 1.0!
        Me.txtProgramIDF.Name = "txtProgramIDF"
        Me.txtProgramIDF.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtProgramIDF.Tag = ""
        Me.txtProgramIDF.Text = "ProgramID"
        Me.txtProgramIDF.Top = 1.521!
        Me.txtProgramIDF.Width = 0.7083333!
        '
        'Label141
        '
        Me.Label141.Height = 0.1670001!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 0.25!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label141.Tag = ""
        Me.Label141.Text = "Program ID:"
        Me.Label141.Top = 1.54!
        Me.Label141.Width = 0.7083333!
        '
        'lblPPAmount
        '
        Me.lblPPAmount.Height = 0.2083333!
        Me.lblPPAmount.HyperLink = Nothing
        Me.lblPPAmount.Left = 4.333333!
        Me.lblPPAmount.Name = "lblPPAmount"
        Me.lblPPAmount.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: right"
        Me.lblPPAmount.Tag = ""
        Me.lblPPAmount.Text = "Payment Plan Amount:"
        Me.lblPPAmount.Top = 1.322666!
        Me.lblPPAmount.Visible = False
        Me.lblPPAmount.Width = 1.604167!
        '
        'lblPPAmountLine
        '
        Me.lblPPAmountLine.Height = 0.0!
        Me.lblPPAmountLine.Left = 5.947917!
        Me.lblPPAmountLine.LineWeight = 2.0!
        Me.lblPPAmountLine.Name = "lblPPAmountLine"
        Me.lblPPAmountLine.Tag = ""
        Me.lblPPAmountLine.Top = 1.531!
        Me.lblPPAmountLine.Visible = False
        Me.lblPPAmountLine.Width = 1.416666!
        Me.lblPPAmountLine.X1 = 5.947917!
        Me.lblPPAmountLine.X2 = 7.364583!
        Me.lblPPAmountLine.Y1 = 1.531!
        Me.lblPPAmountLine.Y2 = 1.531!
        '
        'txtBalanceDueDate
        '
        Me.txtBalanceDueDate.DataField = "StatementStart"
        Me.txtBalanceDueDate.Height = 0.2083333!
        Me.txtBalanceDueDate.Left = 3.333333!
        Me.txtBalanceDueDate.Name = "txtBalanceDueDate"
        Me.txtBalanceDueDate.OutputFormat = resources.GetString("txtBalanceDueDate.OutputFormat")
        Me.txtBalanceDueDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtBalanceDueDate.Tag = ""
        Me.txtBalanceDueDate.Text = "StatementStart"
        Me.txtBalanceDueDate.Top = 1.531!
        Me.txtBalanceDueDate.Width = 0.9166667!
        '
        'Label162
        '
        Me.Label162.Height = 0.2083333!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 2.208333!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label162.Tag = ""
        Me.Label162.Text = "Balance Due By:"
        Me.Label162.Top = 1.531!
        Me.Label162.Width = 1.125!
        '
        'txtFinalTotalDue
        '
        Me.txtFinalTotalDue.DataField = "Balance"
        Me.txtFinalTotalDue.DistinctField = "Balance"
        Me.txtFinalTotalDue.Height = 0.2083333!
        Me.txtFinalTotalDue.Left = 6.0!
        Me.txtFinalTotalDue.Name = "txtFinalTotalDue"
        Me.txtFinalTotalDue.OutputFormat = resources.GetString("txtFinalTotalDue.OutputFormat")
        Me.txtFinalTotalDue.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtFinalTotalDue.SummaryGroup = "FamilyIDHeader"
        Me.txtFinalTotalDue.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtFinalTotalDue.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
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
        'Label127
        '
        Me.Label127.Height = 0.1979167!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 4.416667!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label127.Tag = ""
        Me.Label127.Text = "Current Charges:"
        Me.Label127.Top = 0.25!
        Me.Label127.Width = 1.583333!
        '
        'txtFinalPriorCharges
        '
        Me.txtFinalPriorCharges.DataField = "PriorCharges"
        Me.txtFinalPriorCharges.Height = 0.2083333!
        Me.txtFinalPriorCharges.Left = 6.001!
        Me.txtFinalPriorCharges.Name = "txtFinalPriorCharges"
        Me.txtFinalPriorCharges.OutputFormat = resources.GetString("txtFinalPriorCharges.OutputFormat")
        Me.txtFinalPriorCharges.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtFinalPriorCharges.SummaryGroup = "FamilyIDHeader"
        Me.txtFinalPriorCharges.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtFinalPriorCharges.Tag = ""
        Me.txtFinalPriorCharges.Text = Nothing
        Me.txtFinalPriorCharges.Top = 0.0!
        Me.txtFinalPriorCharges.Width = 1.416667!
        '
        'Label154
        '
        Me.Label154.Height = 0.1979167!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 4.416667!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label154.Tag = ""
        Me.Label154.Text = "Prior Charges:"
        Me.Label154.Top = 0.0!
        Me.Label154.Width = 1.583333!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "FamilyName"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 0.25!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; w" &
    "hite-space: nowrap"
        Me.TextBox8.Tag = "Source=FamilyName"
        Me.TextBox8.Text = "FamilyName"
        Me.TextBox8.Top = 1.989333!
        Me.TextBox8.Width = 2.458333!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "FamilyAddress"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 0.25!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; w" &
    "hite-space: nowrap"
        Me.TextBox9.Tag = "Source=FamilyAddress"
        Me.TextBox9.Text = "FamilyAddress"
        Me.TextBox9.Top = 2.156333!
        Me.TextBox9.Width = 2.458333!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "FamilyCityStateZip"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 0.25!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.TextBox10.Tag = "Source=FamilyCityStateZip"
        Me.TextBox10.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.TextBox10.Top = 2.322999!
        Me.TextBox10.Width = 2.458333!
        '
        'txtFamilynameF
        '
        Me.txtFamilynameF.CanGrow = False
        Me.txtFamilynameF.DataField = "FamilyName"
        Me.txtFamilynameF.Height = 0.1666667!
        Me.txtFamilynameF.Left = 5.0104!
        Me.txtFamilynameF.Name = "txtFamilynameF"
        Me.txtFamilynameF.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; w" &
    "hite-space: nowrap"
        Me.txtFamilynameF.Tag = "Source=FamilyName"
        Me.txtFamilynameF.Text = "FamilyName"
        Me.txtFamilynameF.Top = 0.1667!
        Me.txtFamilynameF.Width = 2.458333!
        '
        'txtFamilyAddressF
        '
        Me.txtFamilyAddressF.CanGrow = False
        Me.txtFamilyAddressF.DataField = "FamilyAddress"
        Me.txtFamilyAddressF.Height = 0.1666667!
        Me.txtFamilyAddressF.Left = 5.01!
        Me.txtFamilyAddressF.Name = "txtFamilyAddressF"
        Me.txtFamilyAddressF.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtFamilyAddressF.Tag = "Source=FamilyAddress"
        Me.txtFamilyAddressF.Text = "FamilyAddress"
        Me.txtFamilyAddressF.Top = 0.333!
        Me.txtFamilyAddressF.Width = 2.458333!
        '
        'txtFamilyCityF
        '
        Me.txtFamilyCityF.CanGrow = False
        Me.txtFamilyCityF.DataField = "FamilyCityStateZip"
        Me.txtFamilyCityF.Height = 0.198!
        Me.txtFamilyCityF.Left = 5.01!
        Me.txtFamilyCityF.Name = "txtFamilyCityF"
        Me.txtFamilyCityF.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtFamilyCityF.Tag = "Source=FamilyCityStateZip"
        Me.txtFamilyCityF.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.txtFamilyCityF.Top = 0.5!
        Me.txtFamilyCityF.Width = 2.458333!
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyAddressF, Me.Label11, Me.Label10, Me.Label9, Me.Label8, Me.Label7, Me.Label5, Me.Label1, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.txtFamilynameF, Me.txtFamilyCityF, Me.TextBox5, Me.Label2, Me.TextBox6, Me.Label3, Me.Label4, Me.TextBox7, Me.Line1})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 1.739583!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        Me.FamilyIDHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        '
        'Label11
        '
        Me.Label11.Height = 0.1979167!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 6.365!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: righ" &
    "t"
        Me.Label11.Text = "Balance"
        Me.Label11.Top = 1.5!
        Me.Label11.Width = 1.052!
        '
        'Label10
        '
        Me.Label10.Height = 0.1979167!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 5.333!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: righ" &
    "t"
        Me.Label10.Text = "Credits"
        Me.Label10.Top = 1.5!
        Me.Label10.Width = 1.032!
        '
        'Label9
        '
        Me.Label9.Height = 0.1979167!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.375!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: righ" &
    "t"
        Me.Label9.Text = "Charges"
        Me.Label9.Top = 1.5!
        Me.Label9.Width = 0.9580002!
        '
        'Label8
        '
        Me.Label8.Height = 0.1979167!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.542!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold"
        Me.Label8.Text = "Description"
        Me.Label8.Top = 1.5!
        Me.Label8.Width = 2.833!
        '
        'Label7
        '
        Me.Label7.Height = 0.1979167!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.8750001!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold"
        Me.Label7.Text = "Date"
        Me.Label7.Top = 1.5!
        Me.Label7.Width = 0.6670001!
        '
        'Label5
        '
        Me.Label5.Height = 0.1979167!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold"
        Me.Label5.Text = "Invoice #"
        Me.Label5.Top = 1.5!
        Me.Label5.Width = 0.8750001!
        '
        'Label1
        '
        Me.Label1.Height = 0.1979167!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Navy; font-family: Times New Roman; font-size: 11.25pt; font-style: italic;" &
    " font-weight: bold"
        Me.Label1.Text = "Agency Information"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 1.792!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "AgencyName"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap"
        Me.TextBox1.Tag = "Source=AgencyName"
        Me.TextBox1.Text = "AgencyName"
        Me.TextBox1.Top = 0.198!
        Me.TextBox1.Width = 3.812!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "AgencyAddress"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.TextBox2.Tag = "Source=AgencyAddress"
        Me.TextBox2.Text = "AgencyAddress"
        Me.TextBox2.Top = 0.3646668!
        Me.TextBox2.Width = 3.812!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "AgencyCityStZip"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 0.0!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.TextBox3.Tag = "Source=AgencyCityStateZip"
        Me.TextBox3.Text = "AgencyCityStZip"
        Me.TextBox3.Top = 0.5313335!
        Me.TextBox3.Width = 3.812!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "AgencyPhone"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 0.0!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.TextBox4.Tag = "Source=AgencyCityStateZip"
        Me.TextBox4.Text = "AgencyPhone"
        Me.TextBox4.Top = 0.698!
        Me.TextBox4.Width = 3.812!
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.DataField = "FamilyID"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 6.542!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-family: Arial Narrow; font-size: 8.25pt; font-weight: normal; t" &
    "ext-align: left"
        Me.TextBox5.Tag = "Source=FamilyID"
        Me.TextBox5.Text = "FamilyID"
        Me.TextBox5.Top = 0.979!
        Me.TextBox5.Width = 0.9160002!
        '
        'Label2
        '
        Me.Label2.Height = 0.15625!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 5.792!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Family ID:"
        Me.Label2.Top = 0.979!
        Me.Label2.Width = 0.7083333!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "ProgramID"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 6.542!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-family: Arial Narrow; font-size: 8.25pt; font-weight: normal; t" &
    "ext-align: left"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "ProgramID"
        Me.TextBox6.Top = 1.197667!
        Me.TextBox6.Width = 0.9160002!
        '
        'Label3
        '
        Me.Label3.Height = 0.15625!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 5.792!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft; ddo-char-set: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Program ID:"
        Me.Label3.Top = 1.197667!
        Me.Label3.Width = 0.7083333!
        '
        'Label4
        '
        Me.Label4.Height = 0.1979167!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Navy; font-family: Times New Roman; font-size: 11.25pt; font-style: italic;" &
    " font-weight: bold"
        Me.Label4.Text = "Family Specialist"
        Me.Label4.Top = 1.0!
        Me.Label4.Width = 1.792!
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = False
        Me.TextBox7.DataField = "SpecialistName"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 0.0!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap"
        Me.TextBox7.Tag = "Source=AgencyName"
        Me.TextBox7.Text = "SpecialistName"
        Me.TextBox7.Top = 1.198!
        Me.TextBox7.Width = 4.708!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 1.698!
        Me.Line1.Width = 7.5!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.5!
        Me.Line1.Y1 = 1.698!
        Me.Line1.Y2 = 1.698!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label154, Me.Line67, Me.Line129, Me.txtAgencyNameF, Me.txtAgencyAddressF, Me.txtAgencyCityF, Me.txtFamilyIdF, Me.Label137, Me.txtPPDueDate, Me.lblPPDueDate, Me.txtProgramIDF, Me.Label141, Me.lblPPAmount, Me.lblPPAmountLine, Me.txtBalanceDueDate, Me.Label162, Me.txtFinalTotalDue, Me.lblAmountDue, Me.txtFinalCurrentCharges, Me.Label127, Me.txtFinalPriorCharges, Me.lblEnclosed, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.txtPaymentPlanDate_PageFooter})
        Me.FamilyIDFooter.Height = 2.760417!
        Me.FamilyIDFooter.KeepTogether = True
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        Me.FamilyIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.FamilyIDFooter.PrintAtBottom = True
        '
        'txtPaymentPlanDate_PageFooter
        '
        Me.txtPaymentPlanDate_PageFooter.DataField = "PaymentPlanDate"
        Me.txtPaymentPlanDate_PageFooter.Height = 0.1979167!
        Me.txtPaymentPlanDate_PageFooter.Left = 0.0!
        Me.txtPaymentPlanDate_PageFooter.Name = "txtPaymentPlanDate_PageFooter"
        Me.txtPaymentPlanDate_PageFooter.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "bold; text-align: left"
        Me.txtPaymentPlanDate_PageFooter.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtPaymentPlanDate_PageFooter.Tag = ""
        Me.txtPaymentPlanDate_PageFooter.Text = "PaymentPlanDate"
        Me.txtPaymentPlanDate_PageFooter.Top = 0.0!
        Me.txtPaymentPlanDate_PageFooter.Visible = False
        Me.txtPaymentPlanDate_PageFooter.Width = 0.5416667!
        '
        'PaymentPlanHeader
        '
        Me.PaymentPlanHeader.Height = 0.0!
        Me.PaymentPlanHeader.Name = "PaymentPlanHeader"
        '
        'PaymentPlanFooter
        '
        Me.PaymentPlanFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.PaymentPlan, Me.txtPPVerbage, Me.txtPaymentPlanDate_Footer, Me.txtPriorCharges_PPlan, Me.txtCurrentCharges_PPlan})
        Me.PaymentPlanFooter.Height = 0.4791667!
        Me.PaymentPlanFooter.Name = "PaymentPlanFooter"
        Me.PaymentPlanFooter.Visible = False
        '
        'PaymentPlan
        '
        Me.PaymentPlan.Height = 0.1979167!
        Me.PaymentPlan.HyperLink = Nothing
        Me.PaymentPlan.Left = 0.0!
        Me.PaymentPlan.Name = "PaymentPlan"
        Me.PaymentPlan.Style = "color: Navy; font-family: Times New Roman; font-size: 11.25pt; font-style: italic;" &
    " font-weight: bold"
        Me.PaymentPlan.Text = "Payment Plan"
        Me.PaymentPlan.Top = 0.0!
        Me.PaymentPlan.Width = 1.792!
        '
        'txtPPVerbage
        '
        Me.txtPPVerbage.DataField = "PaymentPlanText"
        Me.txtPPVerbage.Height = 0.208!
        Me.txtPPVerbage.Left = 0.0!
        Me.txtPPVerbage.Name = "txtPPVerbage"
        Me.txtPPVerbage.Style = "color: Navy; font-family: Times New Roman; font-size: 11.25pt; font-style: italic;" &
    " font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.txtPPVerbage.Tag = ""
        Me.txtPPVerbage.Text = "PaymentPlanText"
        Me.txtPPVerbage.Top = 0.26!
        Me.txtPPVerbage.Width = 7.5!
        '
        'txtPaymentPlanDate_Footer
        '
        Me.txtPaymentPlanDate_Footer.DataField = "PaymentPlanDate"
        Me.txtPaymentPlanDate_Footer.Height = 0.1979167!
        Me.txtPaymentPlanDate_Footer.Left = 2.5!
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
        'txtPriorCharges_PPlan
        '
        Me.txtPriorCharges_PPlan.DataField = "PriorCharges"
        Me.txtPriorCharges_PPlan.DistinctField = ""
        Me.txtPriorCharges_PPlan.Height = 0.1979167!
        Me.txtPriorCharges_PPlan.Left = 3.458!
        Me.txtPriorCharges_PPlan.Name = "txtPriorCharges_PPlan"
        Me.txtPriorCharges_PPlan.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.txtPriorCharges_PPlan.SummaryGroup = ""
        Me.txtPriorCharges_PPlan.Tag = ""
        Me.txtPriorCharges_PPlan.Text = "PriorCharges"
        Me.txtPriorCharges_PPlan.Top = 0.0!
        Me.txtPriorCharges_PPlan.Visible = False
        Me.txtPriorCharges_PPlan.Width = 0.5416667!
        '
        'txtCurrentCharges_PPlan
        '
        Me.txtCurrentCharges_PPlan.DataField = "CurrentCharges"
        Me.txtCurrentCharges_PPlan.DistinctField = ""
        Me.txtCurrentCharges_PPlan.Height = 0.1979167!
        Me.txtCurrentCharges_PPlan.Left = 4.333!
        Me.txtCurrentCharges_PPlan.Name = "txtCurrentCharges_PPlan"
        Me.txtCurrentCharges_PPlan.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.txtCurrentCharges_PPlan.SummaryGroup = ""
        Me.txtCurrentCharges_PPlan.Tag = ""
        Me.txtCurrentCharges_PPlan.Text = "CurrentCharges"
        Me.txtCurrentCharges_PPlan.Top = 0.06200001!
        Me.txtCurrentCharges_PPlan.Visible = False
        Me.txtCurrentCharges_PPlan.Width = 0.5416667!
        '
        'FamilyFeeStatementReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyFeeStatement]"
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
        Me.Sections.Add(Me.PaymentPlanHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PaymentPlanFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCredit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEnclosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyNameF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddressF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyIdF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPPDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPDueDate, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilynameF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddressF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCityF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentPlanDate_PageFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPPVerbage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentPlanDate_Footer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorCharges_PPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrentCharges_PPlan, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtStatementPeriod As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblEnclosed As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line67 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line129 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtAgencyNameF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyAddressF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyCityF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilynameF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyAddressF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyCityF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyIdF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label137 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtPPDueDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblPPDueDate As GrapeCity.ActiveReports.SectionReportModel.Label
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
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PaymentPlanHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PaymentPlanFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PaymentPlan As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPPVerbage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPaymentPlanDate_PageFooter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPaymentPlanDate_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents txtPriorCharges_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCurrentCharges_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
