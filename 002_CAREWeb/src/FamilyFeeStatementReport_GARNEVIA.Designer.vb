<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FamilyFeeStatementReport_GARNEVIA
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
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
    Private WithEvents txtPaymentPlanDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPriorCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtInvoiceID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtInvoiceDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCredit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBalance As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrior As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCurrent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeeStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeeStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPPVerbage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPaymentPlanDate_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Block As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents lblEnclosed As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line67 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line129 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtFamilyIdF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label137 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProgramIDF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label141 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPAmount As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPAmountLine As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtBalanceDueDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label162 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyNameRemit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyAddressRemit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderCityStateZipRemit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtComments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label108 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line65 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtDivision As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text72 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text73 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text74 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFinalTotalDue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblAmountDue As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFinalCurrentCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFinalPriorCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPayments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAdjustments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtPriorCharges_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCharges_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox


    ''' <summary>
    ''' Required method for ActiveReport Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As New System.Resources.ResourceManager(GetType(FamilyFeeStatementReport_GARNEVIA))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStatementPeriod = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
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
        Me.txtPaymentPlanDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Block = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblEnclosed = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line67 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line129 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtFamilyIdF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label137 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramIDF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPPAmount = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPPAmountLine = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtBalanceDueDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label162 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyNameRemit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyAddressRemit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderCityStateZipRemit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtComments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line65 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDivision = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text72 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text73 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text74 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFinalTotalDue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblAmountDue = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFinalCurrentCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFinalPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPayments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAdjustments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentPlanHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PaymentPlanFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPPVerbage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentPlanDate_Footer = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPriorCharges_PPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCharges_PPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtPaymentPlanDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEnclosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyIdF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramIDF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPPAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBalanceDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyNameRemit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyAddressRemit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderCityStateZipRemit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDivision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalTotalDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalCurrentCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFinalPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdjustments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPPVerbage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentPlanDate_Footer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorCharges_PPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCharges_PPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label73, Me.txtStartDate, Me.txtStopDate, Me.Label6, Me.txtStatementPeriod, Me.txtDate})
        Me.PageHeader1.Height = 1.0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Label73
        '
        Me.Label73.Height = 0.4166667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.0!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Navy; font-family: Times New Roman; font-size: 24pt; font-style: italic; f" &
    "ont-weight: bold; text-align: center"
        Me.Label73.Tag = ""
        Me.Label73.Text = "Family Fee Statement"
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
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceID, Me.txtInvoiceDate, Me.txtDescription, Me.txtCharges, Me.txtCredit, Me.txtBalance, Me.txtPrior, Me.txtCurrent, Me.txtTotal, Me.txtFeeStartDate, Me.txtFeeStopDate})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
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
        Me.txtPrior.Tag = ""
        Me.txtPrior.Text = "PriorCharges"
        Me.txtPrior.Top = 0.0!
        Me.txtPrior.Visible = False
        Me.txtPrior.Width = 0.5416667!
        '
        'txtCurrent
        '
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
        Me.txtTotal.Height = 0.1979167!
        Me.txtTotal.Left = 3.958333!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight: " &
    "normal; text-align: left"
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
        Me.txtFeeStartDate.Style = "background-color: #FF99CC; color: Black; font-family: Times New Roman; font-weigh" &
    "t: normal; text-align: left"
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
        Me.txtFeeStopDate.Style = "background-color: #FF99CC; color: Black; font-family: Times New Roman; font-weigh" &
    "t: normal; text-align: left"
        Me.txtFeeStopDate.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtFeeStopDate.Tag = ""
        Me.txtFeeStopDate.Text = "InvoiceDate"
        Me.txtFeeStopDate.Top = 0.0!
        Me.txtFeeStopDate.Visible = False
        Me.txtFeeStopDate.Width = 0.375!
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.0!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label22, Me.Label23, Me.Label25, Me.Label26, Me.Label27, Me.txtProgram, Me.Label30, Me.txtFamilyName, Me.txtFamilyAddress, Me.txtFamilyCityStateZip, Me.txtFamilyID, Me.Label35, Me.txtSpecialistName, Me.Label37, Me.txtAgencyName, Me.txtAgencyAddress, Me.txtAgencyCityStZip, Me.txtAgencyPhone, Me.Label43, Me.txtPaymentPlanDate, Me.txtPriorCharges, Me.Label28, Me.TextBox1, Me.Line1})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 2.16!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label22
        '
        Me.Label22.Height = 0.2291667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.8750001!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Date"
        Me.Label22.Top = 1.915!
        Me.Label22.Width = 0.6666667!
        '
        'Label23
        '
        Me.Label23.Height = 0.2291667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 5.960464E-08!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Invoice #"
        Me.Label23.Top = 1.915!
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
        Me.Label25.Top = 1.915!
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
        Me.Label26.Top = 1.915!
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
        Me.Label27.Top = 1.915!
        Me.Label27.Width = 0.9166667!
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "ProgramID"
        Me.txtProgram.Height = 0.1666667!
        Me.txtProgram.Left = 0.8330001!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: " &
    "nowrap; ddo-wrap-mode: nowrap"
        Me.txtProgram.Tag = "Source=ProgramID"
        Me.txtProgram.Text = "ProgramID"
        Me.txtProgram.Top = 0.2487001!
        Me.txtProgram.Width = 1.291667!
        '
        'Label30
        '
        Me.Label30.Height = 0.1666667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.04133302!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Program ID:"
        Me.Label30.Top = 0.2487001!
        Me.Label30.Width = 0.71875!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.04170006!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; " &
    "white-space: nowrap"
        Me.txtFamilyName.Tag = "Source=FamilyName"
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 0.8317001!
        Me.txtFamilyName.Width = 3.083333!
        '
        'txtFamilyAddress
        '
        Me.txtFamilyAddress.DataField = "FamilyAddress"
        Me.txtFamilyAddress.Height = 0.1666667!
        Me.txtFamilyAddress.Left = 0.04170006!
        Me.txtFamilyAddress.Name = "txtFamilyAddress"
        Me.txtFamilyAddress.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; " &
    "white-space: nowrap"
        Me.txtFamilyAddress.Tag = "Source=FamilyAddress"
        Me.txtFamilyAddress.Text = "FamilyAddress"
        Me.txtFamilyAddress.Top = 0.9984001!
        Me.txtFamilyAddress.Width = 3.083333!
        '
        'txtFamilyCityStateZip
        '
        Me.txtFamilyCityStateZip.DataField = "FamilyCityStateZip"
        Me.txtFamilyCityStateZip.Height = 0.1666667!
        Me.txtFamilyCityStateZip.Left = 0.04170006!
        Me.txtFamilyCityStateZip.Name = "txtFamilyCityStateZip"
        Me.txtFamilyCityStateZip.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left;" &
    " white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtFamilyCityStateZip.Tag = "Source=FamilyCityStateZip"
        Me.txtFamilyCityStateZip.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
        Me.txtFamilyCityStateZip.Top = 1.165!
        Me.txtFamilyCityStateZip.Width = 3.083333!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 0.8330001!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFamilyID.Tag = "Source=familyID"
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.04036681!
        Me.txtFamilyID.Width = 1.291667!
        '
        'Label35
        '
        Me.Label35.Height = 0.1666667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.04170006!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Navy; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Family ID:"
        Me.Label35.Top = 0.04000008!
        Me.Label35.Width = 0.71875!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.DataField = "SpecialistName"
        Me.txtSpecialistName.Height = 0.1666667!
        Me.txtSpecialistName.Left = 5.2917!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-wrap-mode: nowrap"
        Me.txtSpecialistName.Tag = "Source=SpecialistName"
        Me.txtSpecialistName.Text = "SpecialistName"
        Me.txtSpecialistName.Top = 0.2484001!
        Me.txtSpecialistName.Width = 1.916667!
        '
        'Label37
        '
        Me.Label37.Height = 0.2083333!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 5.2917!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Family Specialist"
        Me.Label37.Top = 0.04000008!
        Me.Label37.Width = 1.25!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 5.291999!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.txtAgencyName.Tag = "Source=AgencyName"
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 1.0817!
        Me.txtAgencyName.Width = 1.958333!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyAddress"
        Me.txtAgencyAddress.Height = 0.1666667!
        Me.txtAgencyAddress.Left = 5.291999!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.txtAgencyAddress.Tag = "Source=AgencyAddress"
        Me.txtAgencyAddress.Text = "AgencyAddress"
        Me.txtAgencyAddress.Top = 1.2484!
        Me.txtAgencyAddress.Width = 1.958333!
        '
        'txtAgencyCityStZip
        '
        Me.txtAgencyCityStZip.DataField = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Height = 0.1666667!
        Me.txtAgencyCityStZip.Left = 5.291999!
        Me.txtAgencyCityStZip.Name = "txtAgencyCityStZip"
        Me.txtAgencyCityStZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyCityStZip.Tag = "Source=AgencyCityStateZip"
        Me.txtAgencyCityStZip.Text = "AgencyCityStZip"
        Me.txtAgencyCityStZip.Top = 1.415!
        Me.txtAgencyCityStZip.Width = 1.958333!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "FormattedAgencyPhone"
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 5.291999!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyPhone.Tag = "Source=AgencyPhone"
        Me.txtAgencyPhone.Text = "AgencyPhone"
        Me.txtAgencyPhone.Top = 1.5817!
        Me.txtAgencyPhone.Width = 1.958333!
        '
        'Label43
        '
        Me.Label43.Height = 0.2083333!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 5.291999!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; fo" &
    "nt-weight: bold; text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Agency Information"
        Me.Label43.Top = 0.8734001!
        Me.Label43.Width = 1.322917!
        '
        'txtPaymentPlanDate
        '
        Me.txtPaymentPlanDate.DataField = "PaymentPlanDate"
        Me.txtPaymentPlanDate.Height = 0.2083333!
        Me.txtPaymentPlanDate.Left = 3.7083!
        Me.txtPaymentPlanDate.Name = "txtPaymentPlanDate"
        Me.txtPaymentPlanDate.Style = "background-color: #FFCC99; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: left"
        Me.txtPaymentPlanDate.Tag = "Source=PaymentPlanDate"
        Me.txtPaymentPlanDate.Text = "PaymentPlanDate"
        Me.txtPaymentPlanDate.Top = 0.6650001!
        Me.txtPaymentPlanDate.Visible = False
        Me.txtPaymentPlanDate.Width = 0.7083333!
        '
        'txtPriorCharges
        '
        Me.txtPriorCharges.DataField = "PriorCharges"
        Me.txtPriorCharges.Height = 0.1979167!
        Me.txtPriorCharges.Left = 3.1667!
        Me.txtPriorCharges.Name = "txtPriorCharges"
        Me.txtPriorCharges.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: right"
        Me.txtPriorCharges.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtPriorCharges.Tag = ""
        Me.txtPriorCharges.Text = "PriorCharges"
        Me.txtPriorCharges.Top = 0.6234001!
        Me.txtPriorCharges.Visible = False
        Me.txtPriorCharges.Width = 0.3333333!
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
        Me.Label28.Top = 1.915!
        Me.Label28.Width = 0.9166667!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "FormattedSpecialistPhone"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 5.2917!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox1.Tag = "Source=SpecialistPhone"
        Me.TextBox1.Text = "SpecialistPhone"
        Me.TextBox1.Top = 0.4775668!
        Me.TextBox1.Width = 1.916667!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 2.126!
        Me.Line1.Width = 7.3958!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.3958!
        Me.Line1.Y1 = 2.126!
        Me.Line1.Y2 = 2.126!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Block, Me.lblEnclosed, Me.Line67, Me.Line129, Me.txtFamilyIdF, Me.Label137, Me.txtProgramIDF, Me.Label141, Me.lblPPAmount, Me.lblPPAmountLine, Me.txtBalanceDueDate, Me.Label162, Me.txtFamilyNameRemit, Me.txtFamilyAddressRemit, Me.ProviderCityStateZipRemit, Me.txtComments, Me.Label108, Me.Label64, Me.Line65, Me.txtDivision, Me.Label69, Me.Text72, Me.Text73, Me.Text74, Me.txtFinalTotalDue, Me.lblAmountDue, Me.txtFinalCurrentCharges, Me.txtFinalPriorCharges, Me.txtPayments, Me.txtAdjustments, Me.Label71})
        Me.FamilyIDFooter.Height = 3.583333!
        Me.FamilyIDFooter.KeepTogether = True
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        Me.FamilyIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.FamilyIDFooter.PrintAtBottom = True
        '
        'Block
        '
        Me.Block.Height = 3.583333!
        Me.Block.Left = 0.0!
        Me.Block.LineColor = System.Drawing.Color.White
        Me.Block.Name = "Block"
        Me.Block.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Block.Tag = ""
        Me.Block.Top = 0.0!
        Me.Block.Width = 7.416667!
        '
        'lblEnclosed
        '
        Me.lblEnclosed.Height = 0.1875!
        Me.lblEnclosed.HyperLink = Nothing
        Me.lblEnclosed.Left = 4.458!
        Me.lblEnclosed.Name = "lblEnclosed"
        Me.lblEnclosed.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: right"
        Me.lblEnclosed.Tag = ""
        Me.lblEnclosed.Text = "Date:"
        Me.lblEnclosed.Top = 2.344!
        Me.lblEnclosed.Width = 1.188!
        '
        'Line67
        '
        Me.Line67.Height = 0.0002501011!
        Me.Line67.Left = 5.667!
        Me.Line67.LineWeight = 2.0!
        Me.Line67.Name = "Line67"
        Me.Line67.Tag = ""
        Me.Line67.Top = 2.531!
        Me.Line67.Width = 1.760083!
        Me.Line67.X1 = 5.667!
        Me.Line67.X2 = 7.427083!
        Me.Line67.Y1 = 2.531!
        Me.Line67.Y2 = 2.53125!
        '
        'Line129
        '
        Me.Line129.Height = 0.0!
        Me.Line129.Left = 0.0!
        Me.Line129.LineWeight = 1.0!
        Me.Line129.Name = "Line129"
        Me.Line129.Tag = ""
        Me.Line129.Top = 1.40625!
        Me.Line129.Width = 7.416667!
        Me.Line129.X1 = 0.0!
        Me.Line129.X2 = 7.416667!
        Me.Line129.Y1 = 1.40625!
        Me.Line129.Y2 = 1.40625!
        '
        'txtFamilyIdF
        '
        Me.txtFamilyIdF.DataField = "FamilyID"
        Me.txtFamilyIdF.Height = 0.1555556!
        Me.txtFamilyIdF.Left = 0.8333333!
        Me.txtFamilyIdF.Name = "txtFamilyIdF"
        Me.txtFamilyIdF.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.txtFamilyIdF.Tag = "Source=FamilyID"
        Me.txtFamilyIdF.Text = "FamilyID"
        Me.txtFamilyIdF.Top = 1.916667!
        Me.txtFamilyIdF.Width = 0.875!
        '
        'Label137
        '
        Me.Label137.Height = 0.15625!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 0.25!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label137.Tag = ""
        Me.Label137.Text = "Family ID:"
        Me.Label137.Top = 1.916667!
        Me.Label137.Width = 0.5833333!
        '
        'txtProgramIDF
        '
        Me.txtProgramIDF.DataField = "ProgramName"
        Me.txtProgramIDF.Height = 0.1555556!
        Me.txtProgramIDF.Left = 0.8333333!
        Me.txtProgramIDF.Name = "txtProgramIDF"
        Me.txtProgramIDF.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProgramIDF.Tag = ""
        Me.txtProgramIDF.Text = "ProgramName"
        Me.txtProgramIDF.Top = 1.739583!
        Me.txtProgramIDF.Width = 3.125!
        '
        'Label141
        '
        Me.Label141.Height = 0.15625!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 0.25!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label141.Tag = ""
        Me.Label141.Text = "Program:"
        Me.Label141.Top = 1.739583!
        Me.Label141.Width = 0.5833333!
        '
        'lblPPAmount
        '
        Me.lblPPAmount.Height = 0.1875!
        Me.lblPPAmount.HyperLink = Nothing
        Me.lblPPAmount.Left = 4.458333!
        Me.lblPPAmount.Name = "lblPPAmount"
        Me.lblPPAmount.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: right"
        Me.lblPPAmount.Tag = ""
        Me.lblPPAmount.Text = "Total Amount Paid:"
        Me.lblPPAmount.Top = 1.78125!
        Me.lblPPAmount.Width = 1.1875!
        '
        'lblPPAmountLine
        '
        Me.lblPPAmountLine.Height = 0.0!
        Me.lblPPAmountLine.Left = 5.666667!
        Me.lblPPAmountLine.LineWeight = 2.0!
        Me.lblPPAmountLine.Name = "lblPPAmountLine"
        Me.lblPPAmountLine.Tag = ""
        Me.lblPPAmountLine.Top = 1.947917!
        Me.lblPPAmountLine.Width = 1.75!
        Me.lblPPAmountLine.X1 = 5.666667!
        Me.lblPPAmountLine.X2 = 7.416667!
        Me.lblPPAmountLine.Y1 = 1.947917!
        Me.lblPPAmountLine.Y2 = 1.947917!
        '
        'txtBalanceDueDate
        '
        Me.txtBalanceDueDate.Height = 0.2083333!
        Me.txtBalanceDueDate.Left = 6.041667!
        Me.txtBalanceDueDate.Name = "txtBalanceDueDate"
        Me.txtBalanceDueDate.OutputFormat = resources.GetString("txtBalanceDueDate.OutputFormat")
        Me.txtBalanceDueDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtBalanceDueDate.Tag = ""
        Me.txtBalanceDueDate.Text = Nothing
        Me.txtBalanceDueDate.Top = 1.489583!
        Me.txtBalanceDueDate.Width = 0.9166667!
        '
        'Label162
        '
        Me.Label162.Height = 0.187417!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 4.458333!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label162.Tag = ""
        Me.Label162.Text = "Balance Due By:"
        Me.Label162.Top = 1.489583!
        Me.Label162.Width = 1.166667!
        '
        'txtFamilyNameRemit
        '
        Me.txtFamilyNameRemit.DataField = "ProviderName"
        Me.txtFamilyNameRemit.Height = 0.1666667!
        Me.txtFamilyNameRemit.Left = 0.25!
        Me.txtFamilyNameRemit.Name = "txtFamilyNameRemit"
        Me.txtFamilyNameRemit.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; " &
    "white-space: nowrap"
        Me.txtFamilyNameRemit.Tag = "Source=FamilyName"
        Me.txtFamilyNameRemit.Text = "ProviderName"
        Me.txtFamilyNameRemit.Top = 2.947222!
        Me.txtFamilyNameRemit.Width = 3.208333!
        '
        'txtFamilyAddressRemit
        '
        Me.txtFamilyAddressRemit.DataField = "ProviderAddress"
        Me.txtFamilyAddressRemit.Height = 0.1666667!
        Me.txtFamilyAddressRemit.Left = 0.25!
        Me.txtFamilyAddressRemit.Name = "txtFamilyAddressRemit"
        Me.txtFamilyAddressRemit.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; " &
    "white-space: nowrap"
        Me.txtFamilyAddressRemit.Tag = "Source=FamilyAddress"
        Me.txtFamilyAddressRemit.Text = "ProviderAddress1"
        Me.txtFamilyAddressRemit.Top = 3.114583!
        Me.txtFamilyAddressRemit.Width = 3.208!
        '
        'ProviderCityStateZipRemit
        '
        Me.ProviderCityStateZipRemit.DataField = "ProviderCityStateZip"
        Me.ProviderCityStateZipRemit.Height = 0.1666667!
        Me.ProviderCityStateZipRemit.Left = 0.25!
        Me.ProviderCityStateZipRemit.Name = "ProviderCityStateZipRemit"
        Me.ProviderCityStateZipRemit.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left;" &
    " white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.ProviderCityStateZipRemit.Tag = "Source=ProviderCityStateZip"
        Me.ProviderCityStateZipRemit.Text = "=FixCityStateZip([ProviderCity],[ProviderState],[ProviderZip])"
        Me.ProviderCityStateZipRemit.Top = 3.28125!
        Me.ProviderCityStateZipRemit.Width = 3.208!
        '
        'txtComments
        '
        Me.txtComments.CanGrow = False
        Me.txtComments.Height = 1.135417!
        Me.txtComments.Left = 0.03!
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
        Me.Label108.Left = 0.01!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label108.Tag = ""
        Me.Label108.Text = "Comments:"
        Me.Label108.Top = 0.083!
        Me.Label108.Visible = False
        Me.Label108.Width = 0.6354167!
        '
        'Label64
        '
        Me.Label64.Height = 0.1875!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 4.458333!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Navy; font-family: Times New Roman; font-style: italic; font-weight: bold;" &
    " text-align: right"
        Me.Label64.Tag = ""
        Me.Label64.Text = "Provider Signature:"
        Me.Label64.Top = 2.072917!
        Me.Label64.Width = 1.1875!
        '
        'Line65
        '
        Me.Line65.Height = 0.0!
        Me.Line65.Left = 5.666667!
        Me.Line65.LineWeight = 2.0!
        Me.Line65.Name = "Line65"
        Me.Line65.Tag = ""
        Me.Line65.Top = 2.239583!
        Me.Line65.Width = 1.75!
        Me.Line65.X1 = 5.666667!
        Me.Line65.X2 = 7.416667!
        Me.Line65.Y1 = 2.239583!
        Me.Line65.Y2 = 2.239583!
        '
        'txtDivision
        '
        Me.txtDivision.DataField = "Division"
        Me.txtDivision.Height = 0.1555556!
        Me.txtDivision.Left = 0.8333333!
        Me.txtDivision.Name = "txtDivision"
        Me.txtDivision.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtDivision.Tag = ""
        Me.txtDivision.Text = "Division"
        Me.txtDivision.Top = 2.083333!
        Me.txtDivision.Visible = False
        Me.txtDivision.Width = 0.875!
        '
        'Label69
        '
        Me.Label69.Height = 0.15625!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 0.25!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label69.Tag = ""
        Me.Label69.Text = "Division:"
        Me.Label69.Top = 2.083333!
        Me.Label69.Visible = False
        Me.Label69.Width = 0.5833333!
        '
        'Text72
        '
        Me.Text72.DataField = "FamilyName"
        Me.Text72.Height = 0.1666667!
        Me.Text72.Left = 4.791667!
        Me.Text72.Name = "Text72"
        Me.Text72.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; " &
    "white-space: nowrap"
        Me.Text72.Tag = "Source=FamilyName"
        Me.Text72.Text = "=UCase([FamilyName])"
        Me.Text72.Top = 2.947917!
        Me.Text72.Width = 2.625333!
        '
        'Text73
        '
        Me.Text73.DataField = "FamilyAddress"
        Me.Text73.Height = 0.1666667!
        Me.Text73.Left = 4.791667!
        Me.Text73.Name = "Text73"
        Me.Text73.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; " &
    "white-space: nowrap"
        Me.Text73.Tag = "Source=FamilyAddress"
        Me.Text73.Text = "=UCase([FamilyAddress])"
        Me.Text73.Top = 3.114583!
        Me.Text73.Width = 2.625333!
        '
        'Text74
        '
        Me.Text74.DataField = "FamilyCityStateZip"
        Me.Text74.Height = 0.1666667!
        Me.Text74.Left = 4.791667!
        Me.Text74.Name = "Text74"
        Me.Text74.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left; " &
    "white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text74.Tag = "Source=FamilyCityStateZip"
        Me.Text74.Text = "=FixCityStateZip(UCase([FamilyCity]),UCase([FamilyState]),UCase([FamilyZip]))"
        Me.Text74.Top = 3.28125!
        Me.Text74.Width = 2.625333!
        '
        'txtFinalTotalDue
        '
        Me.txtFinalTotalDue.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFinalTotalDue.Height = 0.2083333!
        Me.txtFinalTotalDue.Left = 5.958333!
        Me.txtFinalTotalDue.Name = "txtFinalTotalDue"
        Me.txtFinalTotalDue.OutputFormat = resources.GetString("txtFinalTotalDue.OutputFormat")
        Me.txtFinalTotalDue.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtFinalTotalDue.Tag = ""
        Me.txtFinalTotalDue.Text = "=[txtFinalPriorCharges]-[txtPayments]+[txtAdjustments]+[txtFinalCurrentCharges]"
        Me.txtFinalTotalDue.Top = 1.166667!
        Me.txtFinalTotalDue.Width = 1.416667!
        '
        'lblAmountDue
        '
        Me.lblAmountDue.Height = 0.2083333!
        Me.lblAmountDue.HyperLink = Nothing
        Me.lblAmountDue.Left = 4.375!
        Me.lblAmountDue.Name = "lblAmountDue"
        Me.lblAmountDue.Style = "color: Black; font-weight: normal; text-align: right"
        Me.lblAmountDue.Tag = ""
        Me.lblAmountDue.Text = "Total Amount Due:"
        Me.lblAmountDue.Top = 1.167!
        Me.lblAmountDue.Width = 1.551667!
        '
        'txtFinalCurrentCharges
        '
        Me.txtFinalCurrentCharges.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFinalCurrentCharges.DataField = "CurrentCharges"
        Me.txtFinalCurrentCharges.Height = 0.08333334!
        Me.txtFinalCurrentCharges.Left = 5.958333!
        Me.txtFinalCurrentCharges.Name = "txtFinalCurrentCharges"
        Me.txtFinalCurrentCharges.OutputFormat = resources.GetString("txtFinalCurrentCharges.OutputFormat")
        Me.txtFinalCurrentCharges.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtFinalCurrentCharges.Tag = ""
        Me.txtFinalCurrentCharges.Text = "CurrentCharges"
        Me.txtFinalCurrentCharges.Top = 1.041667!
        Me.txtFinalCurrentCharges.Visible = False
        Me.txtFinalCurrentCharges.Width = 1.416667!
        '
        'txtFinalPriorCharges
        '
        Me.txtFinalPriorCharges.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFinalPriorCharges.DataField = "PriorCharges"
        Me.txtFinalPriorCharges.Height = 0.08333334!
        Me.txtFinalPriorCharges.Left = 5.958333!
        Me.txtFinalPriorCharges.Name = "txtFinalPriorCharges"
        Me.txtFinalPriorCharges.OutputFormat = resources.GetString("txtFinalPriorCharges.OutputFormat")
        Me.txtFinalPriorCharges.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtFinalPriorCharges.Tag = ""
        Me.txtFinalPriorCharges.Text = "PriorCharges"
        Me.txtFinalPriorCharges.Top = 0.6666667!
        Me.txtFinalPriorCharges.Visible = False
        Me.txtFinalPriorCharges.Width = 1.416667!
        '
        'txtPayments
        '
        Me.txtPayments.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtPayments.DataField = "Payments"
        Me.txtPayments.Height = 0.08333334!
        Me.txtPayments.Left = 5.958333!
        Me.txtPayments.Name = "txtPayments"
        Me.txtPayments.OutputFormat = resources.GetString("txtPayments.OutputFormat")
        Me.txtPayments.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtPayments.Tag = ""
        Me.txtPayments.Text = "Payments"
        Me.txtPayments.Top = 0.7916667!
        Me.txtPayments.Visible = False
        Me.txtPayments.Width = 1.416667!
        '
        'txtAdjustments
        '
        Me.txtAdjustments.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtAdjustments.DataField = "Adjustments"
        Me.txtAdjustments.Height = 0.08333334!
        Me.txtAdjustments.Left = 5.958333!
        Me.txtAdjustments.Name = "txtAdjustments"
        Me.txtAdjustments.OutputFormat = resources.GetString("txtAdjustments.OutputFormat")
        Me.txtAdjustments.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtAdjustments.Tag = ""
        Me.txtAdjustments.Text = "Adjustments"
        Me.txtAdjustments.Top = 0.9166667!
        Me.txtAdjustments.Visible = False
        Me.txtAdjustments.Width = 1.416667!
        '
        'Label71
        '
        Me.Label71.DataField = "AgencyName"
        Me.Label71.Height = 0.1875!
        Me.Label71.Left = 0.25!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Label71.Tag = ""
        Me.Label71.Text = "=[AgencyName]"
        Me.Label71.Top = 1.489583!
        Me.Label71.Width = 3.708333!
        '
        'PaymentPlanHeader
        '
        Me.PaymentPlanHeader.Height = 0.0!
        Me.PaymentPlanHeader.Name = "PaymentPlanHeader"
        '
        'PaymentPlanFooter
        '
        Me.PaymentPlanFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label12, Me.txtPPVerbage, Me.txtPaymentPlanDate_Footer, Me.txtPriorCharges_PPlan, Me.txtCharges_PPlan})
        Me.PaymentPlanFooter.Height = 0.468!
        Me.PaymentPlanFooter.KeepTogether = True
        Me.PaymentPlanFooter.Name = "PaymentPlanFooter"
        '
        'Label12
        '
        Me.Label12.Height = 0.1979167!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.0!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Navy; font-family: Times New Roman; font-size: 11.25pt; font-style: italic;" &
    " font-weight: bold"
        Me.Label12.Text = "Payment Plan"
        Me.Label12.Top = 0.0!
        Me.Label12.Width = 1.792!
        '
        'txtPPVerbage
        '
        Me.txtPPVerbage.DataField = "PaymentPlanText"
        Me.txtPPVerbage.DistinctField = ""
        Me.txtPPVerbage.Height = 0.208!
        Me.txtPPVerbage.Left = 0.0!
        Me.txtPPVerbage.Name = "txtPPVerbage"
        Me.txtPPVerbage.Style = "color: Navy; font-family: Times New Roman; font-size: 11.25pt; font-style: italic;" &
    " font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.txtPPVerbage.SummaryGroup = ""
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
        Me.txtPriorCharges_PPlan.Left = 4.167!
        Me.txtPriorCharges_PPlan.Name = "txtPriorCharges_PPlan"
        Me.txtPriorCharges_PPlan.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.txtPriorCharges_PPlan.SummaryGroup = ""
        Me.txtPriorCharges_PPlan.Tag = ""
        Me.txtPriorCharges_PPlan.Text = "PriorCharges"
        Me.txtPriorCharges_PPlan.Top = 0.002000004!
        Me.txtPriorCharges_PPlan.Visible = False
        Me.txtPriorCharges_PPlan.Width = 0.5416667!
        '
        'txtCharges_PPlan
        '
        Me.txtCharges_PPlan.DataField = "Charges"
        Me.txtCharges_PPlan.DistinctField = ""
        Me.txtCharges_PPlan.Height = 0.1979167!
        Me.txtCharges_PPlan.Left = 5.083001!
        Me.txtCharges_PPlan.Name = "txtCharges_PPlan"
        Me.txtCharges_PPlan.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left; ddo-char-set: 1"
        Me.txtCharges_PPlan.SummaryGroup = ""
        Me.txtCharges_PPlan.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCharges_PPlan.Tag = ""
        Me.txtCharges_PPlan.Text = "=IIf([InvoiceDate]>=[txtStartDate],[Balance],0)"
        Me.txtCharges_PPlan.Top = 0.0!
        Me.txtCharges_PPlan.Visible = False
        Me.txtCharges_PPlan.Width = 0.5416667!
        '
        'FamilyFeeStatementReport_GARNEVIA
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.PaymentPlanHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PaymentPlanFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: " &
            "10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Headin" &
            "g2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeStopDate, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtPaymentPlanDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEnclosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyIdF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramIDF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPPAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBalanceDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyNameRemit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyAddressRemit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderCityStateZipRemit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDivision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalTotalDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalCurrentCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFinalPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdjustments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPPVerbage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentPlanDate_Footer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorCharges_PPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCharges_PPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
