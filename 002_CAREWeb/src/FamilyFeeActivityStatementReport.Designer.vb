<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyFeeActivityStatementReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtInvoiceID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrior As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAdjustments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeeStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeeStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyCityStZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderCityStZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line45 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TaxID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtInvoiceDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCredit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtBalance As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SortPrimaryByLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortPrimaryLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SortPrimaryByFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortPrimaryFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TransactionTypeCodeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TransactionTypeCodeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TransactionTypeIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TransactionTypeIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents InvoiceDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents InvoiceDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents InvoiceIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents InvoiceIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents DescriptionHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DescriptionFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents txtPayments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFinalTotalDue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblAmountDue As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTotalFees As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalAdjusments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotalPayments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FamilyNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStatementPeriod As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyFeeActivityStatementReport))
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtInvoiceID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtInvoiceDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCredit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBalance = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrior = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAdjustments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFeeStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFeeStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPayments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtFamilyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TaxID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtFinalTotalDue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblAmountDue = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTotalFees = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalAdjusments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalPayments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SortPrimaryByLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortPrimaryLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortPrimaryByFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortPrimaryFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TransactionTypeCodeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TransactionTypeCodeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TransactionTypeIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TransactionTypeIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.InvoiceDateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.InvoiceDateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.InvoiceIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.InvoiceIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.DescriptionHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.DescriptionFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.FamilyNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FamilyNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStatementPeriod = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.txtInvoiceID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCredit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdjustments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCityStZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCityStZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalTotalDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalFees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalAdjusments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.ColumnSpacing = 0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceID, Me.txtInvoiceDate, Me.txtDescription, Me.txtCharges, Me.txtCredit, Me.txtBalance, Me.txtPrior, Me.txtAdjustments, Me.txtTotal, Me.txtFeeStartDate, Me.txtFeeStopDate, Me.txtPayments, Me.txtFee})
        Me.Detail1.Height = 0.2083334!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtInvoiceID
        '
        Me.txtInvoiceID.DataField = "InvoiceID"
        Me.txtInvoiceID.Height = 0.1979167!
        Me.txtInvoiceID.Left = 0.04166668!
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
        Me.txtInvoiceDate.Left = 0.9166667!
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
        Me.txtDescription.Left = 1.583333!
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
        Me.txtCharges.Left = 4.416667!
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
        Me.txtCredit.Left = 5.458333!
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
        Me.txtBalance.DistinctField = "Balance"
        Me.txtBalance.Height = 0.1979167!
        Me.txtBalance.Left = 6.5!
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
        Me.txtBalance.Width = 0.9166667!
        '
        'txtPrior
        '
        Me.txtPrior.Height = 0.1979167!
        Me.txtPrior.Left = 1.763!
        Me.txtPrior.Name = "txtPrior"
        Me.txtPrior.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left"
        Me.txtPrior.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtPrior.Tag = ""
        Me.txtPrior.Text = "=[Balance]"
        Me.txtPrior.Top = 0.0!
        Me.txtPrior.Visible = False
        Me.txtPrior.Width = 0.5416667!
        '
        'txtAdjustments
        '
        Me.txtAdjustments.DataField = "Adjustments"
        Me.txtAdjustments.DistinctField = "Adjustments"
        Me.txtAdjustments.Height = 0.1979167!
        Me.txtAdjustments.Left = 2.391!
        Me.txtAdjustments.Name = "txtAdjustments"
        Me.txtAdjustments.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtAdjustments.SummaryGroup = "FamilyIDHeader"
        Me.txtAdjustments.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtAdjustments.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtAdjustments.Tag = ""
        Me.txtAdjustments.Text = "=[Balance]"
        Me.txtAdjustments.Top = 0.0!
        Me.txtAdjustments.Visible = False
        Me.txtAdjustments.Width = 0.5416667!
        '
        'txtTotal
        '
        Me.txtTotal.DataField = "Balance"
        Me.txtTotal.DistinctField = "Balance"
        Me.txtTotal.Height = 0.1979167!
        Me.txtTotal.Left = 3.657!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left"
        Me.txtTotal.SummaryGroup = "FamilyIDHeader"
        Me.txtTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal.Tag = ""
        Me.txtTotal.Text = "Balance"
        Me.txtTotal.Top = 0.0!
        Me.txtTotal.Visible = False
        Me.txtTotal.Width = 0.5416667!
        '
        'txtFeeStartDate
        '
        Me.txtFeeStartDate.DataField = "InvoiceDate"
        Me.txtFeeStartDate.Height = 0.1979167!
        Me.txtFeeStartDate.Left = 4.875!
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
        Me.txtFeeStopDate.Left = 5.666667!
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
        'txtPayments
        '
        Me.txtPayments.DataField = "Payments"
        Me.txtPayments.DistinctField = "Payments"
        Me.txtPayments.Height = 0.1979167!
        Me.txtPayments.Left = 3.048!
        Me.txtPayments.Name = "txtPayments"
        Me.txtPayments.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left"
        Me.txtPayments.SummaryGroup = "FamilyIDHeader"
        Me.txtPayments.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtPayments.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtPayments.Tag = ""
        Me.txtPayments.Text = Nothing
        Me.txtPayments.Top = 0.0!
        Me.txtPayments.Visible = False
        Me.txtPayments.Width = 0.5416667!
        '
        'txtFee
        '
        Me.txtFee.DataField = "Fees"
        Me.txtFee.DistinctField = "Fee"
        Me.txtFee.Height = 0.1979167!
        Me.txtFee.Left = 4.292!
        Me.txtFee.Name = "txtFee"
        Me.txtFee.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left"
        Me.txtFee.SummaryGroup = "FamilyIDHeader"
        Me.txtFee.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtFee.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtFee.Tag = ""
        Me.txtFee.Text = "Fee"
        Me.txtFee.Top = 0.0!
        Me.txtFee.Visible = False
        Me.txtFee.Width = 0.5416667!
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyAddress, Me.Label22, Me.Label23, Me.Label25, Me.Label26, Me.Label27, Me.Label28, Me.txtFamilyCityStZip, Me.txtFamilyID, Me.Label35, Me.txtSpecialistName, Me.Label37, Me.txtProviderName, Me.txtProviderAddress, Me.txtProviderCityStZip, Me.txtProviderPhone, Me.Line45, Me.Label63, Me.TaxID, Me.txtFamilyName})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 1.75!
        Me.FamilyIDHeader.KeepTogether = True
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        Me.FamilyIDHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        '
        'txtFamilyAddress
        '
        Me.txtFamilyAddress.CanGrow = False
        Me.txtFamilyAddress.DataField = "FamilyAddress"
        Me.txtFamilyAddress.Height = 0.1666667!
        Me.txtFamilyAddress.Left = 5.010417!
        Me.txtFamilyAddress.Name = "txtFamilyAddress"
        Me.txtFamilyAddress.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtFamilyAddress.Tag = "Source=FamilyAddress"
        Me.txtFamilyAddress.Text = "FamilyAddress"
        Me.txtFamilyAddress.Top = 0.3333333!
        Me.txtFamilyAddress.Width = 2.457639!
        '
        'Label22
        '
        Me.Label22.Height = 0.2291667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.9166667!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center"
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
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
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
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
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
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: right"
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
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: right"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Charges"
        Me.Label27.Top = 1.458333!
        Me.Label27.Width = 0.9166667!
        '
        'Label28
        '
        Me.Label28.Height = 0.2083333!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 5.458333!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: right"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Credits"
        Me.Label28.Top = 1.458333!
        Me.Label28.Width = 0.9166667!
        '
        'txtFamilyCityStZip
        '
        Me.txtFamilyCityStZip.CanGrow = False
        Me.txtFamilyCityStZip.DataField = "FamilyCityStateZip"
        Me.txtFamilyCityStZip.Height = 0.2190001!
        Me.txtFamilyCityStZip.Left = 5.010417!
        Me.txtFamilyCityStZip.Name = "txtFamilyCityStZip"
        Me.txtFamilyCityStZip.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtFamilyCityStZip.Tag = "Source=FamilyCityStateZip"
        Me.txtFamilyCityStZip.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.txtFamilyCityStZip.Top = 0.5!
        Me.txtFamilyCityStZip.Width = 2.457639!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 6.458333!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = "Source=familyID"
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.9166667!
        Me.txtFamilyID.Width = 0.625!
        '
        'Label35
        '
        Me.Label35.Height = 0.1666667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 5.666667!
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
        Me.txtSpecialistName.Left = 2.0!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap"
        Me.txtSpecialistName.Tag = "Source=SpecialistName"
        Me.txtSpecialistName.Text = "SpecialistName"
        Me.txtSpecialistName.Top = 1.166667!
        Me.txtSpecialistName.Width = 1.916667!
        '
        'Label37
        '
        Me.Label37.Height = 0.2083333!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 2.0!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Family Specialist"
        Me.Label37.Top = 0.9583333!
        Me.Label37.Width = 1.25!
        '
        'txtProviderName
        '
        Me.txtProviderName.CanGrow = False
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 0.0!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap"
        Me.txtProviderName.Tag = "Source=AgencyName"
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.1659722!
        Me.txtProviderName.Width = 1.958333!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.CanGrow = False
        Me.txtProviderAddress.DataField = "ProviderAddress"
        Me.txtProviderAddress.Height = 0.1666667!
        Me.txtProviderAddress.Left = 0.0!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtProviderAddress.Tag = "Source=AgencyAddress"
        Me.txtProviderAddress.Text = "ProviderAddress"
        Me.txtProviderAddress.Top = 0.333!
        Me.txtProviderAddress.Width = 1.958333!
        '
        'txtProviderCityStZip
        '
        Me.txtProviderCityStZip.CanGrow = False
        Me.txtProviderCityStZip.DataField = "ProviderCityStZipFormatted"
        Me.txtProviderCityStZip.Height = 0.1666667!
        Me.txtProviderCityStZip.Left = 0.0!
        Me.txtProviderCityStZip.Name = "txtProviderCityStZip"
        Me.txtProviderCityStZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtProviderCityStZip.Tag = "Source=AgencyCityStateZip"
        Me.txtProviderCityStZip.Text = "ProviderCityStZip"
        Me.txtProviderCityStZip.Top = 0.5!
        Me.txtProviderCityStZip.Width = 1.958333!
        '
        'txtProviderPhone
        '
        Me.txtProviderPhone.CanGrow = False
        Me.txtProviderPhone.DataField = "ProviderPhone"
        Me.txtProviderPhone.Height = 0.1666667!
        Me.txtProviderPhone.Left = 0.0!
        Me.txtProviderPhone.Name = "txtProviderPhone"
        Me.txtProviderPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtProviderPhone.Tag = "Source=AgencyPhone"
        Me.txtProviderPhone.Text = "ProviderPhone"
        Me.txtProviderPhone.Top = 0.6666667!
        Me.txtProviderPhone.Width = 1.958333!
        '
        'Line45
        '
        Me.Line45.Height = 0!
        Me.Line45.Left = 0.0!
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
        'Label63
        '
        Me.Label63.Height = 0.2083333!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.0!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label63.Tag = ""
        Me.Label63.Text = "Provider Tax ID"
        Me.Label63.Top = 0.9583333!
        Me.Label63.Width = 1.25!
        '
        'TaxID
        '
        Me.TaxID.DataField = "TaxID"
        Me.TaxID.Height = 0.1666667!
        Me.TaxID.Left = 0.02083333!
        Me.TaxID.Name = "TaxID"
        Me.TaxID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TaxID.Tag = ""
        Me.TaxID.Text = "TaxID"
        Me.TaxID.Top = 1.166667!
        Me.TaxID.Width = 1.833333!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.CanGrow = False
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.177!
        Me.txtFamilyName.Left = 5.01!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; " &
    "white-space: nowrap"
        Me.txtFamilyName.Tag = "Source=FamilyName"
        Me.txtFamilyName.Text = "=UCase([FamilyName])"
        Me.txtFamilyName.Top = 0.166!
        Me.txtFamilyName.Width = 2.457639!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.CanGrow = False
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFinalTotalDue, Me.lblAmountDue, Me.Label1, Me.Label2, Me.Label3, Me.txtTotalFees, Me.txtTotalAdjusments, Me.txtTotalPayments})
        Me.FamilyIDFooter.Height = 0.8128!
        Me.FamilyIDFooter.KeepTogether = True
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        Me.FamilyIDFooter.PrintAtBottom = True
        '
        'txtFinalTotalDue
        '
        Me.txtFinalTotalDue.DataField = "Balance"
        Me.txtFinalTotalDue.DistinctField = "Balance"
        Me.txtFinalTotalDue.Height = 0.1771!
        Me.txtFinalTotalDue.Left = 6.134!
        Me.txtFinalTotalDue.Name = "txtFinalTotalDue"
        Me.txtFinalTotalDue.OutputFormat = resources.GetString("txtFinalTotalDue.OutputFormat")
        Me.txtFinalTotalDue.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtFinalTotalDue.SummaryGroup = "FamilyIDHeader"
        Me.txtFinalTotalDue.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtFinalTotalDue.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtFinalTotalDue.Tag = ""
        Me.txtFinalTotalDue.Text = "FinalTotalDue"
        Me.txtFinalTotalDue.Top = 0.6253!
        Me.txtFinalTotalDue.Width = 1.25!
        '
        'lblAmountDue
        '
        Me.lblAmountDue.Height = 0.1875!
        Me.lblAmountDue.HyperLink = Nothing
        Me.lblAmountDue.Left = 4.800601!
        Me.lblAmountDue.Name = "lblAmountDue"
        Me.lblAmountDue.Style = "color: Black; font-weight: normal; text-align: right"
        Me.lblAmountDue.Tag = ""
        Me.lblAmountDue.Text = "Total Amount Due:"
        Me.lblAmountDue.Top = 0.6253!
        Me.lblAmountDue.Width = 1.2!
        '
        'Label1
        '
        Me.Label1.Height = 0.1875!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 4.800601!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Total Fees:"
        Me.Label1.Top = 0.0003000051!
        Me.Label1.Width = 1.2!
        '
        'Label2
        '
        Me.Label2.Height = 0.1875!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.800601!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Total Payments:"
        Me.Label2.Top = 0.417!
        Me.Label2.Width = 1.2!
        '
        'Label3
        '
        Me.Label3.Height = 0.1875!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.800601!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Total Adjustments:"
        Me.Label3.Top = 0.2087!
        Me.Label3.Width = 1.2!
        '
        'txtTotalFees
        '
        Me.txtTotalFees.DataField = "Fees"
        Me.txtTotalFees.DistinctField = "Fees"
        Me.txtTotalFees.Height = 0.1771!
        Me.txtTotalFees.Left = 6.134301!
        Me.txtTotalFees.Name = "txtTotalFees"
        Me.txtTotalFees.OutputFormat = resources.GetString("txtTotalFees.OutputFormat")
        Me.txtTotalFees.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtTotalFees.SummaryGroup = "FamilyIDHeader"
        Me.txtTotalFees.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtTotalFees.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotalFees.Tag = ""
        Me.txtTotalFees.Text = "TotalFees"
        Me.txtTotalFees.Top = 0.0!
        Me.txtTotalFees.Width = 1.25!
        '
        'txtTotalAdjusments
        '
        Me.txtTotalAdjusments.DataField = "Adjustments"
        Me.txtTotalAdjusments.DistinctField = "Adjusments"
        Me.txtTotalAdjusments.Height = 0.1771!
        Me.txtTotalAdjusments.Left = 6.134!
        Me.txtTotalAdjusments.Name = "txtTotalAdjusments"
        Me.txtTotalAdjusments.OutputFormat = resources.GetString("txtTotalAdjusments.OutputFormat")
        Me.txtTotalAdjusments.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtTotalAdjusments.SummaryGroup = "FamilyIDHeader"
        Me.txtTotalAdjusments.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtTotalAdjusments.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotalAdjusments.Tag = ""
        Me.txtTotalAdjusments.Text = "TotalAdjustments"
        Me.txtTotalAdjusments.Top = 0.2087!
        Me.txtTotalAdjusments.Width = 1.25!
        '
        'txtTotalPayments
        '
        Me.txtTotalPayments.DataField = "Payments"
        Me.txtTotalPayments.DistinctField = "Payments"
        Me.txtTotalPayments.Height = 0.1771!
        Me.txtTotalPayments.Left = 6.134!
        Me.txtTotalPayments.Name = "txtTotalPayments"
        Me.txtTotalPayments.OutputFormat = resources.GetString("txtTotalPayments.OutputFormat")
        Me.txtTotalPayments.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtTotalPayments.SummaryGroup = "FamilyIDHeader"
        Me.txtTotalPayments.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtTotalPayments.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotalPayments.Tag = ""
        Me.txtTotalPayments.Text = "TotalPayments"
        Me.txtTotalPayments.Top = 0.417!
        Me.txtTotalPayments.Width = 1.25!
        '
        'SortPrimaryByLastNameHeader
        '
        Me.SortPrimaryByLastNameHeader.DataField = "SortPrimaryByLastName"
        Me.SortPrimaryByLastNameHeader.Height = 0.0!
        Me.SortPrimaryByLastNameHeader.Name = "SortPrimaryByLastNameHeader"
        '
        'SortPrimaryLastNameFooter
        '
        Me.SortPrimaryLastNameFooter.Height = 0.0!
        Me.SortPrimaryLastNameFooter.Name = "SortPrimaryLastNameFooter"
        '
        'SortPrimaryByFirstNameHeader
        '
        Me.SortPrimaryByFirstNameHeader.DataField = "SortPrimaryByFirstName"
        Me.SortPrimaryByFirstNameHeader.Height = 0.0!
        Me.SortPrimaryByFirstNameHeader.Name = "SortPrimaryByFirstNameHeader"
        '
        'SortPrimaryFirstNameFooter
        '
        Me.SortPrimaryFirstNameFooter.Height = 0.0!
        Me.SortPrimaryFirstNameFooter.Name = "SortPrimaryFirstNameFooter"
        '
        'TransactionTypeCodeHeader
        '
        Me.TransactionTypeCodeHeader.DataField = "TransactionTypeCode"
        Me.TransactionTypeCodeHeader.Height = 0.0!
        Me.TransactionTypeCodeHeader.Name = "TransactionTypeCodeHeader"
        '
        'TransactionTypeCodeFooter
        '
        Me.TransactionTypeCodeFooter.Height = 0.0!
        Me.TransactionTypeCodeFooter.Name = "TransactionTypeCodeFooter"
        '
        'TransactionTypeIDHeader
        '
        Me.TransactionTypeIDHeader.DataField = "TransactionTypeID"
        Me.TransactionTypeIDHeader.Height = 0.0!
        Me.TransactionTypeIDHeader.Name = "TransactionTypeIDHeader"
        '
        'TransactionTypeIDFooter
        '
        Me.TransactionTypeIDFooter.Height = 0.0!
        Me.TransactionTypeIDFooter.Name = "TransactionTypeIDFooter"
        '
        'InvoiceDateHeader
        '
        Me.InvoiceDateHeader.DataField = "InvoiceDate"
        Me.InvoiceDateHeader.Height = 0.0!
        Me.InvoiceDateHeader.Name = "InvoiceDateHeader"
        '
        'InvoiceDateFooter
        '
        Me.InvoiceDateFooter.Height = 0.0!
        Me.InvoiceDateFooter.Name = "InvoiceDateFooter"
        '
        'InvoiceIDHeader
        '
        Me.InvoiceIDHeader.DataField = "InvoiceID"
        Me.InvoiceIDHeader.Height = 0.0!
        Me.InvoiceIDHeader.Name = "InvoiceIDHeader"
        '
        'InvoiceIDFooter
        '
        Me.InvoiceIDFooter.Height = 0.0!
        Me.InvoiceIDFooter.Name = "InvoiceIDFooter"
        '
        'DescriptionHeader
        '
        Me.DescriptionHeader.DataField = "Description"
        Me.DescriptionHeader.Height = 0.0!
        Me.DescriptionHeader.Name = "DescriptionHeader"
        '
        'DescriptionFooter
        '
        Me.DescriptionFooter.Height = 0.0!
        Me.DescriptionFooter.Name = "DescriptionFooter"
        '
        'ReportHeader1
        '
        Me.ReportHeader1.CanGrow = False
        Me.ReportHeader1.Height = 0.0!
        Me.ReportHeader1.Name = "ReportHeader1"
        Me.ReportHeader1.Visible = False
        '
        'ReportFooter1
        '
        Me.ReportFooter1.CanGrow = False
        Me.ReportFooter1.Height = 0.0!
        Me.ReportFooter1.KeepTogether = True
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'FamilyNameHeader
        '
        Me.FamilyNameHeader.DataField = "FamilyName"
        Me.FamilyNameHeader.Height = 0.0!
        Me.FamilyNameHeader.Name = "FamilyNameHeader"
        '
        'FamilyNameFooter
        '
        Me.FamilyNameFooter.Height = 0.0!
        Me.FamilyNameFooter.Name = "FamilyNameFooter"
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label73, Me.txtStartDate, Me.txtStopDate, Me.txtDate, Me.Label6, Me.txtStatementPeriod})
        Me.PageHeader1.Height = 0.6249999!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Label73
        '
        Me.Label73.Height = 0.4166667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 1.635417!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Navy; font-family: Times New Roman; font-size: 24pt; font-style: italic; f" &
    "ont-weight: bold; text-align: center"
        Me.Label73.Tag = ""
        Me.Label73.Text = "Family Fee Activity Statement"
        Me.Label73.Top = 0.0!
        Me.Label73.Width = 4.21875!
        '
        'txtStartDate
        '
        Me.txtStartDate.Height = 0.1666667!
        Me.txtStartDate.Left = 0.4166667!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Style = "background-color: #00CCFF; color: Black; font-family: Times New Roman; font-weig" &
    "ht: bold; text-align: center"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "=[Forms]!frmFamilyFeeActivityStatement!txtStartDate"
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
        Me.txtStopDate.Text = "=[Forms]![frmFamilyFeeActivityStatement]!txtStopDate"
        Me.txtStopDate.Top = 0.375!
        Me.txtStopDate.Visible = False
        Me.txtStopDate.Width = 0.5833333!
        '
        'txtDate
        '
        Me.txtDate.Height = 0.1666667!
        Me.txtDate.Left = 6.75!
        Me.txtDate.Name = "txtDate"
        Me.txtDate.OutputFormat = resources.GetString("txtDate.OutputFormat")
        Me.txtDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" &
    "gn: left"
        Me.txtDate.Tag = ""
        Me.txtDate.Text = "=Date()"
        Me.txtDate.Top = 0.0!
        Me.txtDate.Width = 0.7083333!
        '
        'Label6
        '
        Me.Label6.Height = 0.15625!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.75!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Date Printed:"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 0.9583333!
        '
        'txtStatementPeriod
        '
        Me.txtStatementPeriod.Height = 0.2083333!
        Me.txtStatementPeriod.Left = 0.0!
        Me.txtStatementPeriod.Name = "txtStatementPeriod"
        Me.txtStatementPeriod.Style = "background-color: White; color: #333399; font-size: 12pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: center"
        Me.txtStatementPeriod.Tag = ""
        Me.txtStatementPeriod.Text = "=""From "" & IIf([StatementStart] Is Null,'[No Date Entered]',[StatementStart]) &" &
    " "" To "" & IIf([StatementStop] Is Null,'[No Date Entered]',[StatementStop])"
        Me.txtStatementPeriod.Top = 0.4166667!
        Me.txtStatementPeriod.Width = 7.5!
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.25!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'FamilyFeeActivityStatementReport
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.35!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.SortPrimaryByLastNameHeader)
        Me.Sections.Add(Me.SortPrimaryByFirstNameHeader)
        Me.Sections.Add(Me.FamilyNameHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.InvoiceDateHeader)
        Me.Sections.Add(Me.TransactionTypeCodeHeader)
        Me.Sections.Add(Me.TransactionTypeIDHeader)
        Me.Sections.Add(Me.InvoiceIDHeader)
        Me.Sections.Add(Me.DescriptionHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.DescriptionFooter)
        Me.Sections.Add(Me.InvoiceIDFooter)
        Me.Sections.Add(Me.TransactionTypeIDFooter)
        Me.Sections.Add(Me.TransactionTypeCodeFooter)
        Me.Sections.Add(Me.InvoiceDateFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.FamilyNameFooter)
        Me.Sections.Add(Me.SortPrimaryFirstNameFooter)
        Me.Sections.Add(Me.SortPrimaryLastNameFooter)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtInvoiceID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCredit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdjustments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCityStZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCityStZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalTotalDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalFees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalAdjusments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
