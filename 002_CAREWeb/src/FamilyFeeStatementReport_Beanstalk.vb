' Builds a printed fee statement for each family from the rows of one query, using a GrapeCity
' ActiveReports section report whose layout, data source and sections are set up in
' InitializeComponent. The events run in a fixed order. ReportStart gathers the
' underscore-prefixed parameters into addParams, DataInitialize registers four computed fields,
' and FetchData fills those fields for each row. The Format handlers of the two footers then
' compute the total due and choose which labels print. Hidden bound text boxes such as
' txtStartDate and txtPaymentPlanDate carry row values into those handlers, which read the
' controls rather than the Fields collection.
Imports System.Data.SqlClient
Imports GrapeCity.ActiveReports

''' <summary>
''' One statement per FamilyID group. The family footer keeps together, prints at the bottom and
''' starts a new page after, so each family's remittance stub ends its own statement and the next
''' family starts on a fresh page.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Public Class FamilyFeeStatementReport_Beanstalk
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtInvoiceID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtInvoiceDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCredit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtBalance As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Hidden copy of StatementStart in the family footer. Both Format handlers parse its value as
    ''' the statement start date, so it must stay bound even though it never prints.
    ''' </summary>
    Friend WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
    Friend WithEvents lblPPDueDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProgramIDF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label141 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblPPAmount As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblPPAmountLine As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Bound to BalanceDueDate, which FetchData fills from the _DueDate parameter.
    ''' FamilyIDFooter_Format treats a non-empty value as a balance report and decides whether this
    ''' line and Label162 show.
    ''' </summary>
    Friend WithEvents txtBalanceDueDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label162 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' FamilyIDFooter_Format assigns the sum of prior charges minus payments plus adjustments plus
    ''' current charges to this control. It then branches on whether that sum is zero, negative or
    ''' positive.
    ''' </summary>
    Friend WithEvents txtFinalTotalDue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' When a _DueDate value is present, its text becomes "Credit Balance:" for a negative total
    ''' and "Total Amount Due:" otherwise.
    ''' </summary>
    Friend WithEvents lblAmountDue As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFinalCurrentCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFinalPriorCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label154 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamilyNameRemit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyAddressRemit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents FamilyCityStateZipRemit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtComments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label108 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtPayments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAdjustments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line65 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Remittance-stub copy of the total, assigned from txtFinalTotalDue during the family footer's
    ''' Format.
    ''' </summary>
    Friend WithEvents txtFinalTotalDueRemit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDivision As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PaymentPlanHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PaymentPlanFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtFamilynameF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyAddressF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyCityF As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Hidden PaymentPlanDate copy in the payment-plan footer. PaymentPlanFooter_Format only tests
    ''' it for emptiness.
    ''' </summary>
    Private WithEvents txtPaymentPlanDate_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    ''' <summary>
    ''' Hidden PaymentPlanDate copy in the family footer. It is read only by the first four
    ''' visibility assignments in FamilyIDFooter_Format.
    ''' </summary>
    Private WithEvents txtPaymentPlanDate_PageFooter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Hidden PaymentPlanDate copy in the family header. Both Format handlers parse this one as the
    ''' plan date.
    ''' </summary>
    Private WithEvents txtPaymentPlanDate As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Filled only in ReportStart and read in FetchData through FindParameterValue. Each entry
    ''' keeps the parameter's name, underscore included.
    ''' </summary>
    Private addParams As New List(Of SqlParameter)

    ''' <summary>
    ''' Only forwards to the base class; no other members are released here.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()>
        Private Sub InitializeComponent()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyFeeStatementReport_Beanstalk))
            Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
            Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
            Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.txtStatementPeriod = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.txtAgencyCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
            Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
            Me.txtInvoiceID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.txtInvoiceDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.txtDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.txtCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.txtCredit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.txtBalance = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
            Me.txtFamilyNameRemit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.txtFamilyAddressRemit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.FamilyCityStateZipRemit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.txtComments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.txtPayments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.txtAdjustments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.Line65 = New GrapeCity.ActiveReports.SectionReportModel.Line()
            Me.txtFinalTotalDueRemit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.txtDivision = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
            Me.txtFamilynameF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.txtFamilyAddressF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.txtFamilyCityF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
            Me.txtPaymentPlanDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
            Me.txtPaymentPlanDate_PageFooter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.PaymentPlanHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
            Me.PaymentPlanFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
            Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.txtPaymentPlanDate_Footer = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtInvoiceID, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtInvoiceDate, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtCharges, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtCredit, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtBalance, System.ComponentModel.ISupportInitialize).BeginInit()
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
            CType(Me.txtFamilyNameRemit, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtFamilyAddressRemit, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.FamilyCityStateZipRemit, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtComments, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtPayments, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtAdjustments, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtFinalTotalDueRemit, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtDivision, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtFamilynameF, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtFamilyAddressF, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtFamilyCityF, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtPaymentPlanDate, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtPaymentPlanDate_PageFooter, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtPaymentPlanDate_Footer, System.ComponentModel.ISupportInitialize).BeginInit()
            '
            'PageHeader
            '
            Me.PageHeader.BackColor = System.Drawing.Color.White
            Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label73, Me.Label6, Me.txtStatementPeriod, Me.txtAgencyName, Me.txtAgencyAddress, Me.txtAgencyCityStZip, Me.txtAgencyPhone, Me.Label43, Me.ReportInfo1})
            Me.PageHeader.Height = 1.0!
            Me.PageHeader.Name = "PageHeader"
            '
            'Label73
            '
            Me.Label73.Height = 0.4166667!
            Me.Label73.HyperLink = Nothing
            Me.Label73.Left = 0!
            Me.Label73.Name = "Label73"
            Me.Label73.Style = "color: Navy; font-family: Times New Roman; font-size: 24pt; font-style: italic; f" & "ont-weight: bold; text-align: center"
            Me.Label73.Tag = ""
            Me.Label73.Text = "Family Fee Statement"
            Me.Label73.Top = 0!
            Me.Label73.Width = 7.5!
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
            Me.Label6.Top = 0!
            Me.Label6.Width = 0.9583333!
            '
            'txtStatementPeriod
            '
            Me.txtStatementPeriod.DataField = "StatementPeriod"
            Me.txtStatementPeriod.Height = 0.2083333!
            Me.txtStatementPeriod.Left = 0!
            Me.txtStatementPeriod.Name = "txtStatementPeriod"
            Me.txtStatementPeriod.Style = "background-color: White; color: #333399; font-size: 12pt; font-style: italic; f" & "ont-weight: bold; text-align: center"
            Me.txtStatementPeriod.Tag = ""
            Me.txtStatementPeriod.Text = "=""From "" & [StatementStart] & "" To "" & [StatementStop]"
            Me.txtStatementPeriod.Top = 0.4166667!
            Me.txtStatementPeriod.Width = 7.5!
            '
            'txtAgencyName
            '
            Me.txtAgencyName.DataField = "AgencyName"
            Me.txtAgencyName.Height = 0.1666667!
            Me.txtAgencyName.Left = 0.04200006!
            Me.txtAgencyName.Name = "txtAgencyName"
            Me.txtAgencyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
            Me.txtAgencyName.Tag = "Source=AgencyName"
            Me.txtAgencyName.Text = "AgencyName"
            Me.txtAgencyName.Top = 0.292!
            Me.txtAgencyName.Width = 1.958333!
            '
            'txtAgencyAddress
            '
            Me.txtAgencyAddress.DataField = "AgencyAddress"
            Me.txtAgencyAddress.Height = 0.1666667!
            Me.txtAgencyAddress.Left = 0.04166667!
            Me.txtAgencyAddress.Name = "txtAgencyAddress"
            Me.txtAgencyAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
            Me.txtAgencyAddress.Tag = "Source=AgencyAddress"
            Me.txtAgencyAddress.Text = "AgencyAddress"
            Me.txtAgencyAddress.Top = 0.4583333!
            Me.txtAgencyAddress.Width = 1.458333!
            '
            'txtAgencyCityStZip
            '
            Me.txtAgencyCityStZip.DataField = "AgencyCityStZip"
            Me.txtAgencyCityStZip.Height = 0.1666667!
            Me.txtAgencyCityStZip.Left = 0.04166667!
            Me.txtAgencyCityStZip.Name = "txtAgencyCityStZip"
            Me.txtAgencyCityStZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
            Me.txtAgencyCityStZip.Tag = "Source=AgencyCityStateZip"
            Me.txtAgencyCityStZip.Text = "AgencyCityStZip"
            Me.txtAgencyCityStZip.Top = 0.625!
            Me.txtAgencyCityStZip.Width = 1.958333!
            '
            'txtAgencyPhone
            '
            Me.txtAgencyPhone.DataField = "AgencyPhone"
            Me.txtAgencyPhone.Height = 0.1666667!
            Me.txtAgencyPhone.Left = 0.04166667!
            Me.txtAgencyPhone.Name = "txtAgencyPhone"
            Me.txtAgencyPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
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
            Me.Label43.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" & "ont-weight: bold; text-align: left"
            Me.Label43.Tag = ""
            Me.Label43.Text = "Agency Information"
            Me.Label43.Top = 0.08333334!
            Me.Label43.Width = 1.322917!
            '
            'ReportInfo1
            '
            Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy}"
            Me.ReportInfo1.Height = 0.16!
            Me.ReportInfo1.Left = 6.625!
            Me.ReportInfo1.Name = "ReportInfo1"
            Me.ReportInfo1.Style = "font-size: 8pt; font-weight: normal; ddo-char-set: 1"
            Me.ReportInfo1.Top = 0!
            Me.ReportInfo1.Width = 0.75!
            '
            'txtStartDate
            '
            Me.txtStartDate.DataField = "StatementStart"
            Me.txtStartDate.Height = 0.1666667!
            Me.txtStartDate.Left = 0!
            Me.txtStartDate.Name = "txtStartDate"
            Me.txtStartDate.Style = "background-color: #00CCFF; color: Black; font-family: Times New Roman; font-weig" & "ht: bold; text-align: center"
            Me.txtStartDate.Tag = ""
            Me.txtStartDate.Text = "StatementStart"
            Me.txtStartDate.Top = 0.25!
            Me.txtStartDate.Visible = False
            Me.txtStartDate.Width = 0.5833333!
            '
            'Detail1
            '
            Me.Detail1.BackColor = System.Drawing.Color.White
            Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceID, Me.txtInvoiceDate, Me.txtDescription, Me.txtCharges, Me.txtCredit, Me.txtBalance})
            Me.Detail1.Height = 0.2083333!
            Me.Detail1.KeepTogether = True
            Me.Detail1.Name = "Detail1"
            '
            'txtInvoiceID
            '
            Me.txtInvoiceID.DataField = "InvoiceID"
            Me.txtInvoiceID.Height = 0.1979167!
            Me.txtInvoiceID.Left = 0!
            Me.txtInvoiceID.Name = "txtInvoiceID"
            Me.txtInvoiceID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" & ": normal; text-align: left"
            Me.txtInvoiceID.Tag = ""
            Me.txtInvoiceID.Text = "InvoiceID"
            Me.txtInvoiceID.Top = 0.01041667!
            Me.txtInvoiceID.Width = 0.9166666!
            '
            'txtInvoiceDate
            '
            Me.txtInvoiceDate.DataField = "InvoiceDateChar"
            Me.txtInvoiceDate.Height = 0.1979167!
            Me.txtInvoiceDate.Left = 0.9583333!
            Me.txtInvoiceDate.Name = "txtInvoiceDate"
            Me.txtInvoiceDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" & ": normal; text-align: center"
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
            Me.txtDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" & ": normal; text-align: left"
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
            Me.txtCharges.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" & ": normal; text-align: right"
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
            Me.txtCredit.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" & ": normal; text-align: right"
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
            Me.txtBalance.Left = 6.5!
            Me.txtBalance.Name = "txtBalance"
            Me.txtBalance.OutputFormat = resources.GetString("txtBalance.OutputFormat")
            Me.txtBalance.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" & ": normal; text-align: right"
            Me.txtBalance.SummaryGroup = "FamilyIDHeader"
            Me.txtBalance.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
            Me.txtBalance.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
            Me.txtBalance.Tag = ""
            Me.txtBalance.Text = "Balance"
            Me.txtBalance.Top = 0.01041667!
            Me.txtBalance.Width = 0.8958333!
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
            Me.lblEnclosed.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" & "ont-weight: bold; text-align: right"
            Me.lblEnclosed.Tag = ""
            Me.lblEnclosed.Text = "Total Amount Enclosed:"
            Me.lblEnclosed.Top = 2.083333!
            Me.lblEnclosed.Width = 1.604167!
            '
            'Line67
            '
            Me.Line67.Height = 0.0!
            Me.Line67.Left = 5.947917!
            Me.Line67.LineWeight = 2.0!
            Me.Line67.Name = "Line67"
            Me.Line67.Tag = ""
            Me.Line67.Top = 2.291667!
            Me.Line67.Width = 1.416666!
            Me.Line67.X1 = 5.947917!
            Me.Line67.X2 = 7.364583!
            Me.Line67.Y1 = 2.291667!
            Me.Line67.Y2 = 2.291667!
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
            Me.Line129.Width = 7.416667!
            Me.Line129.X1 = 0.0!
            Me.Line129.X2 = 7.416667!
            Me.Line129.Y1 = 1.416667!
            Me.Line129.Y2 = 1.416667!
            '
            'txtAgencyNameF
            '
            Me.txtAgencyNameF.DataField = "AgencyName"
            Me.txtAgencyNameF.Height = 0.1666667!
            Me.txtAgencyNameF.Left = 4.708333!
            Me.txtAgencyNameF.Name = "txtAgencyNameF"
            Me.txtAgencyNameF.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" & ": 1"
            Me.txtAgencyNameF.Tag = "Source=AgencyName"
            Me.txtAgencyNameF.Text = "AgencyName"
            Me.txtAgencyNameF.Top = 2.458333!
            Me.txtAgencyNameF.Width = 2.5!
            '
            'txtAgencyAddressF
            '
            Me.txtAgencyAddressF.DataField = "AgencyAddress"
            Me.txtAgencyAddressF.Height = 0.1666667!
            Me.txtAgencyAddressF.Left = 4.708333!
            Me.txtAgencyAddressF.Name = "txtAgencyAddressF"
            Me.txtAgencyAddressF.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" & ": 1"
            Me.txtAgencyAddressF.Tag = "Source=AgencyAddress"
            Me.txtAgencyAddressF.Text = "AgencyAddress"
            Me.txtAgencyAddressF.Top = 2.625!
            Me.txtAgencyAddressF.Width = 2.5!
            '
            'txtAgencyCityF
            '
            Me.txtAgencyCityF.DataField = "AgencyCityStZip"
            Me.txtAgencyCityF.Height = 0.1666667!
            Me.txtAgencyCityF.Left = 4.708333!
            Me.txtAgencyCityF.Name = "txtAgencyCityF"
            Me.txtAgencyCityF.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" & ": 1"
            Me.txtAgencyCityF.Tag = "Source=AgencyCityStateZip"
            Me.txtAgencyCityF.Text = "AgencyCityStZip"
            Me.txtAgencyCityF.Top = 2.791667!
            Me.txtAgencyCityF.Width = 2.5!
            '
            'txtFamilyIdF
            '
            Me.txtFamilyIdF.DataField = "FamilyID"
            Me.txtFamilyIdF.Height = 0.1555556!
            Me.txtFamilyIdF.Left = 0.8333333!
            Me.txtFamilyIdF.Name = "txtFamilyIdF"
            Me.txtFamilyIdF.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & "text-align: left; ddo-char-set: 1"
            Me.txtFamilyIdF.Tag = "Source=FamilyID"
            Me.txtFamilyIdF.Text = "FamilyID"
            Me.txtFamilyIdF.Top = 1.583333!
            Me.txtFamilyIdF.Width = 0.875!
            '
            'Label137
            '
            Me.Label137.Height = 0.15625!
            Me.Label137.HyperLink = Nothing
            Me.Label137.Left = 0.25!
            Me.Label137.Name = "Label137"
            Me.Label137.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & "text-align: left; ddo-char-set: 1"
            Me.Label137.Tag = ""
            Me.Label137.Text = "Family ID:"
            Me.Label137.Top = 1.583333!
            Me.Label137.Width = 0.5833333!
            '
            'txtPPDueDate
            '
            Me.txtPPDueDate.DataField = "PaymentPlanDate"
            Me.txtPPDueDate.Height = 0.2083333!
            Me.txtPPDueDate.Left = 3.333333!
            Me.txtPPDueDate.Name = "txtPPDueDate"
            Me.txtPPDueDate.OutputFormat = resources.GetString("txtPPDueDate.OutputFormat")
            Me.txtPPDueDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" & "o-char-set: 1"
            Me.txtPPDueDate.Tag = ""
            Me.txtPPDueDate.Text = "PaymentPlanDate"
            Me.txtPPDueDate.Top = 1.583333!
            Me.txtPPDueDate.Width = 0.9166667!
            '
            'lblPPDueDate
            '
            Me.lblPPDueDate.Height = 0.1979167!
            Me.lblPPDueDate.HyperLink = Nothing
            Me.lblPPDueDate.Left = 1.792!
            Me.lblPPDueDate.Name = "lblPPDueDate"
            Me.lblPPDueDate.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
            Me.lblPPDueDate.Tag = ""
            Me.lblPPDueDate.Text = "Payment Plan Due By:"
            Me.lblPPDueDate.Top = 1.583333!
            Me.lblPPDueDate.Width = 1.541334!
            '
            'txtProgramIDF
            '
            Me.txtProgramIDF.CanGrow = False
            Me.txtProgramIDF.DataField = "ProgramName"
            Me.txtProgramIDF.Height = 0.1555556!
            Me.txtProgramIDF.Left = 0.8333333!
            Me.txtProgramIDF.Name = "txtProgramIDF"
            Me.txtProgramIDF.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & "text-align: left; ddo-char-set: 1"
            Me.txtProgramIDF.Tag = ""
            Me.txtProgramIDF.Text = "ProgramName"
            Me.txtProgramIDF.Top = 1.739583!
            Me.txtProgramIDF.Width = 1.000667!
            '
            'Label141
            '
            Me.Label141.Height = 0.15625!
            Me.Label141.HyperLink = Nothing
            Me.Label141.Left = 0.25!
            Me.Label141.Name = "Label141"
            Me.Label141.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & "text-align: left; ddo-char-set: 1"
            Me.Label141.Tag = ""
            Me.Label141.Text = "Program:"
            Me.Label141.Top = 1.739583!
            Me.Label141.Width = 0.5833333!
            '
            'lblPPAmount
            '
            Me.lblPPAmount.Height = 0.2083333!
            Me.lblPPAmount.HyperLink = Nothing
            Me.lblPPAmount.Left = 4.333333!
            Me.lblPPAmount.Name = "lblPPAmount"
            Me.lblPPAmount.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" & "ont-weight: bold; text-align: right"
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
            Me.txtBalanceDueDate.DataField = "BalanceDueDate"
            Me.txtBalanceDueDate.Height = 0.2083333!
            Me.txtBalanceDueDate.Left = 3.333333!
            Me.txtBalanceDueDate.Name = "txtBalanceDueDate"
            Me.txtBalanceDueDate.OutputFormat = resources.GetString("txtBalanceDueDate.OutputFormat")
            Me.txtBalanceDueDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" & "o-char-set: 1"
            Me.txtBalanceDueDate.Tag = ""
            Me.txtBalanceDueDate.Text = "DueDate"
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
            Me.txtFinalTotalDue.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
            Me.txtFinalTotalDue.Tag = ""
            Me.txtFinalTotalDue.Text = "=[txtFinalPriorCharges]-[txtPayments]+[txtAdjustments]+[txtFinalCurrentCharges]"
            Me.txtFinalTotalDue.Top = 1.0!
            Me.txtFinalTotalDue.Width = 1.416667!
            '
            'lblAmountDue
            '
            Me.lblAmountDue.Height = 0.2083333!
            Me.lblAmountDue.HyperLink = Nothing
            Me.lblAmountDue.Left = 4.416667!
            Me.lblAmountDue.Name = "lblAmountDue"
            Me.lblAmountDue.Style = "color: Black; font-weight: normal; text-align: right"
            Me.lblAmountDue.Tag = ""
            Me.lblAmountDue.Text = "Total Amount Due:"
            Me.lblAmountDue.Top = 1.0!
            Me.lblAmountDue.Width = 1.583333!
            '
            'txtFinalCurrentCharges
            '
            Me.txtFinalCurrentCharges.DataField = "CurrentCharges"
            Me.txtFinalCurrentCharges.Height = 0.2083333!
            Me.txtFinalCurrentCharges.Left = 6.0!
            Me.txtFinalCurrentCharges.Name = "txtFinalCurrentCharges"
            Me.txtFinalCurrentCharges.OutputFormat = resources.GetString("txtFinalCurrentCharges.OutputFormat")
            Me.txtFinalCurrentCharges.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
            Me.txtFinalCurrentCharges.Tag = ""
            Me.txtFinalCurrentCharges.Text = "CurrentCharges"
            Me.txtFinalCurrentCharges.Top = 0.75!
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
            Me.Label127.Text = "+ Current Charges:"
            Me.Label127.Top = 0.75!
            Me.Label127.Width = 1.583333!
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
            'txtFamilyNameRemit
            '
            Me.txtFamilyNameRemit.DataField = "FamilyName"
            Me.txtFamilyNameRemit.Height = 0.1666667!
            Me.txtFamilyNameRemit.Left = 0.25!
            Me.txtFamilyNameRemit.Name = "txtFamilyNameRemit"
            Me.txtFamilyNameRemit.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
            Me.txtFamilyNameRemit.Tag = "Source=FamilyName"
            Me.txtFamilyNameRemit.Text = "FamilyName"
            Me.txtFamilyNameRemit.Top = 2.457639!
            Me.txtFamilyNameRemit.Width = 2.458333!
            '
            'txtFamilyAddressRemit
            '
            Me.txtFamilyAddressRemit.DataField = "FamilyAddress"
            Me.txtFamilyAddressRemit.Height = 0.1666667!
            Me.txtFamilyAddressRemit.Left = 0.25!
            Me.txtFamilyAddressRemit.Name = "txtFamilyAddressRemit"
            Me.txtFamilyAddressRemit.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
            Me.txtFamilyAddressRemit.Tag = "Source=FamilyAddress"
            Me.txtFamilyAddressRemit.Text = "FamilyAddress"
            Me.txtFamilyAddressRemit.Top = 2.625!
            Me.txtFamilyAddressRemit.Width = 2.458333!
            '
            'FamilyCityStateZipRemit
            '
            Me.FamilyCityStateZipRemit.DataField = "FamilyCityStateZip"
            Me.FamilyCityStateZipRemit.Height = 0.1666667!
            Me.FamilyCityStateZipRemit.Left = 0.25!
            Me.FamilyCityStateZipRemit.Name = "FamilyCityStateZipRemit"
            Me.FamilyCityStateZipRemit.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" & "t: 1"
            Me.FamilyCityStateZipRemit.Tag = "Source=FamilyCityStateZip"
            Me.FamilyCityStateZipRemit.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
            Me.FamilyCityStateZipRemit.Top = 2.791667!
            Me.FamilyCityStateZipRemit.Width = 2.458333!
            '
            'txtComments
            '
            Me.txtComments.CanGrow = False
            Me.txtComments.DataField = "Comments"
            Me.txtComments.Height = 0.6145833!
            Me.txtComments.Left = 0.0!
            Me.txtComments.Name = "txtComments"
            Me.txtComments.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & "-align: left"
            Me.txtComments.Tag = "Spanish=3"
            Me.txtComments.Text = "Comments"
            Me.txtComments.Top = 0.7291667!
            Me.txtComments.Width = 4.333333!
            '
            'Label108
            '
            Me.Label108.Height = 0.15625!
            Me.Label108.HyperLink = Nothing
            Me.Label108.Left = 0.0!
            Me.Label108.Name = "Label108"
            Me.Label108.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
            Me.Label108.Tag = ""
            Me.Label108.Text = "Comments:"
            Me.Label108.Top = 0.5729167!
            Me.Label108.Width = 0.6354167!
            '
            'txtPayments
            '
            Me.txtPayments.DataField = "Payments"
            Me.txtPayments.Height = 0.2083333!
            Me.txtPayments.Left = 6.0!
            Me.txtPayments.Name = "txtPayments"
            Me.txtPayments.OutputFormat = resources.GetString("txtPayments.OutputFormat")
            Me.txtPayments.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
            Me.txtPayments.Tag = ""
            Me.txtPayments.Text = "Payments"
            Me.txtPayments.Top = 0.25!
            Me.txtPayments.Width = 1.416667!
            '
            'Label59
            '
            Me.Label59.Height = 0.1979167!
            Me.Label59.HyperLink = Nothing
            Me.Label59.Left = 4.416667!
            Me.Label59.Name = "Label59"
            Me.Label59.Style = "color: Black; font-weight: normal; text-align: right"
            Me.Label59.Tag = ""
            Me.Label59.Text = "- Payments:"
            Me.Label59.Top = 0.25!
            Me.Label59.Width = 1.583333!
            '
            'txtAdjustments
            '
            Me.txtAdjustments.DataField = "Adjustments"
            Me.txtAdjustments.Height = 0.2083333!
            Me.txtAdjustments.Left = 6.0!
            Me.txtAdjustments.Name = "txtAdjustments"
            Me.txtAdjustments.OutputFormat = resources.GetString("txtAdjustments.OutputFormat")
            Me.txtAdjustments.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
            Me.txtAdjustments.Tag = ""
            Me.txtAdjustments.Text = "Adjustments"
            Me.txtAdjustments.Top = 0.5!
            Me.txtAdjustments.Width = 1.416667!
            '
            'Label61
            '
            Me.Label61.Height = 0.1979167!
            Me.Label61.HyperLink = Nothing
            Me.Label61.Left = 4.416667!
            Me.Label61.Name = "Label61"
            Me.Label61.Style = "color: Black; font-weight: normal; text-align: right"
            Me.Label61.Tag = ""
            Me.Label61.Text = "Adjustments:"
            Me.Label61.Top = 0.5!
            Me.Label61.Width = 1.583333!
            '
            'Label64
            '
            Me.Label64.Height = 0.2083333!
            Me.Label64.HyperLink = Nothing
            Me.Label64.Left = 4.333333!
            Me.Label64.Name = "Label64"
            Me.Label64.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" & "ont-weight: bold; text-align: right"
            Me.Label64.Tag = ""
            Me.Label64.Text = "Total Amount Due:"
            Me.Label64.Top = 1.833333!
            Me.Label64.Width = 1.604167!
            '
            'Line65
            '
            Me.Line65.Height = 0.0!
            Me.Line65.Left = 5.947917!
            Me.Line65.LineWeight = 2.0!
            Me.Line65.Name = "Line65"
            Me.Line65.Tag = ""
            Me.Line65.Top = 2.041667!
            Me.Line65.Width = 1.416666!
            Me.Line65.X1 = 5.947917!
            Me.Line65.X2 = 7.364583!
            Me.Line65.Y1 = 2.041667!
            Me.Line65.Y2 = 2.041667!
            '
            'txtFinalTotalDueRemit
            '
            Me.txtFinalTotalDueRemit.Height = 0.2083333!
            Me.txtFinalTotalDueRemit.Left = 5.947917!
            Me.txtFinalTotalDueRemit.Name = "txtFinalTotalDueRemit"
            Me.txtFinalTotalDueRemit.OutputFormat = resources.GetString("txtFinalTotalDueRemit.OutputFormat")
            Me.txtFinalTotalDueRemit.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; " & "ddo-char-set: 1"
            Me.txtFinalTotalDueRemit.Tag = ""
            Me.txtFinalTotalDueRemit.Text = "=[txtFinalTotalDue]"
            Me.txtFinalTotalDueRemit.Top = 1.8125!
            Me.txtFinalTotalDueRemit.Width = 1.416667!
            '
            'txtDivision
            '
            Me.txtDivision.DataField = "Division"
            Me.txtDivision.Height = 0.1555556!
            Me.txtDivision.Left = 0.8333333!
            Me.txtDivision.Name = "txtDivision"
            Me.txtDivision.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & "text-align: left; ddo-char-set: 1"
            Me.txtDivision.Tag = ""
            Me.txtDivision.Text = "Division"
            Me.txtDivision.Top = 1.895833!
            Me.txtDivision.Width = 0.875!
            '
            'Label69
            '
            Me.Label69.Height = 0.15625!
            Me.Label69.HyperLink = Nothing
            Me.Label69.Left = 0.25!
            Me.Label69.Name = "Label69"
            Me.Label69.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & "text-align: left; ddo-char-set: 1"
            Me.Label69.Tag = ""
            Me.Label69.Text = "Division:"
            Me.Label69.Top = 1.895833!
            Me.Label69.Width = 0.5833333!
            '
            'FamilyIDHeader
            '
            Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilynameF, Me.txtFamilyAddressF, Me.txtFamilyCityF, Me.Label11, Me.Label10, Me.Label9, Me.Label8, Me.Label7, Me.Label5, Me.TextBox5, Me.Label2, Me.TextBox6, Me.Label3, Me.Label4, Me.TextBox7, Me.Line1, Me.txtPaymentPlanDate})
            Me.FamilyIDHeader.DataField = "FamilyID"
            Me.FamilyIDHeader.Height = 2.688167!
            Me.FamilyIDHeader.Name = "FamilyIDHeader"
            '
            'txtFamilynameF
            '
            Me.txtFamilynameF.CanGrow = False
            Me.txtFamilynameF.DataField = "FamilyName"
            Me.txtFamilynameF.Height = 0.1666667!
            Me.txtFamilynameF.Left = 0.042!
            Me.txtFamilynameF.Name = "txtFamilynameF"
            Me.txtFamilynameF.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
            Me.txtFamilynameF.Tag = "Source=FamilyName"
            Me.txtFamilynameF.Text = "FamilyName"
            Me.txtFamilynameF.Top = 0.927!
            Me.txtFamilynameF.Width = 2.458333!
            '
            'txtFamilyAddressF
            '
            Me.txtFamilyAddressF.CanGrow = False
            Me.txtFamilyAddressF.DataField = "FamilyAddress"
            Me.txtFamilyAddressF.Height = 0.1666667!
            Me.txtFamilyAddressF.Left = 0.04159994!
            Me.txtFamilyAddressF.Name = "txtFamilyAddressF"
            Me.txtFamilyAddressF.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
            Me.txtFamilyAddressF.Tag = "Source=FamilyAddress"
            Me.txtFamilyAddressF.Text = "FamilyAddress"
            Me.txtFamilyAddressF.Top = 1.0933!
            Me.txtFamilyAddressF.Width = 2.458333!
            '
            'txtFamilyCityF
            '
            Me.txtFamilyCityF.CanGrow = False
            Me.txtFamilyCityF.DataField = "FamilyCityStateZip"
            Me.txtFamilyCityF.Height = 0.1666667!
            Me.txtFamilyCityF.Left = 0.04159994!
            Me.txtFamilyCityF.Name = "txtFamilyCityF"
            Me.txtFamilyCityF.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
            Me.txtFamilyCityF.Tag = "Source=FamilyCityStateZip"
            Me.txtFamilyCityF.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
            Me.txtFamilyCityF.Top = 1.2603!
            Me.txtFamilyCityF.Width = 2.458333!
            '
            'Label11
            '
            Me.Label11.Height = 0.1979167!
            Me.Label11.HyperLink = Nothing
            Me.Label11.Left = 6.417!
            Me.Label11.Name = "Label11"
            Me.Label11.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: rig" &
    "ht"
            Me.Label11.Text = "Balance"
            Me.Label11.Top = 2.458!
            Me.Label11.Width = 0.9999995!
            '
            'Label10
            '
            Me.Label10.Height = 0.1979167!
            Me.Label10.HyperLink = Nothing
            Me.Label10.Left = 5.375!
            Me.Label10.Name = "Label10"
            Me.Label10.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: rig" &
    "ht"
            Me.Label10.Text = "Credits"
            Me.Label10.Top = 2.458!
            Me.Label10.Width = 1.042!
            '
            'Label9
            '
            Me.Label9.Height = 0.1979167!
            Me.Label9.HyperLink = Nothing
            Me.Label9.Left = 4.375!
            Me.Label9.Name = "Label9"
            Me.Label9.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: rig" &
    "ht"
            Me.Label9.Text = "Charges"
            Me.Label9.Top = 2.458!
            Me.Label9.Width = 1.0!
            '
            'Label8
            '
            Me.Label8.Height = 0.1979167!
            Me.Label8.HyperLink = Nothing
            Me.Label8.Left = 1.583!
            Me.Label8.Name = "Label8"
            Me.Label8.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold"
            Me.Label8.Text = "Description"
            Me.Label8.Top = 2.458!
            Me.Label8.Width = 2.792!
            '
            'Label7
            '
            Me.Label7.Height = 0.1979167!
            Me.Label7.HyperLink = Nothing
            Me.Label7.Left = 0.9170001!
            Me.Label7.Name = "Label7"
            Me.Label7.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold"
            Me.Label7.Text = "Date"
            Me.Label7.Top = 2.458!
            Me.Label7.Width = 0.666!
            '
            'Label5
            '
            Me.Label5.Height = 0.1979167!
            Me.Label5.HyperLink = Nothing
            Me.Label5.Left = 0.0!
            Me.Label5.Name = "Label5"
            Me.Label5.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold"
            Me.Label5.Text = "Invoice #"
            Me.Label5.Top = 2.458!
            Me.Label5.Width = 0.9170001!
            '
            'TextBox5
            '
            Me.TextBox5.CanGrow = False
            Me.TextBox5.DataField = "FamilyID"
            Me.TextBox5.Height = 0.1666667!
            Me.TextBox5.Left = 6.5!
            Me.TextBox5.Name = "TextBox5"
            Me.TextBox5.Style = "color: Black; font-family: Arial Narrow; font-size: 8.25pt; font-weight: normal; " &
    "text-align: left"
            Me.TextBox5.Tag = "Source=FamilyID"
            Me.TextBox5.Text = "FamilyID"
            Me.TextBox5.Top = 0.09399998!
            Me.TextBox5.Width = 0.916!
            '
            'Label2
            '
            Me.Label2.Height = 0.15625!
            Me.Label2.HyperLink = Nothing
            Me.Label2.Left = 5.75!
            Me.Label2.Name = "Label2"
            Me.Label2.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-weight: bold; text-align: l" &
    "eft; ddo-char-set: 1"
            Me.Label2.Tag = ""
            Me.Label2.Text = "Family ID:"
            Me.Label2.Top = 0.09399998!
            Me.Label2.Width = 0.7083333!
            '
            'TextBox6
            '
            Me.TextBox6.CanGrow = False
            Me.TextBox6.DataField = "ProgramName"
            Me.TextBox6.Height = 0.1666667!
            Me.TextBox6.Left = 6.5!
            Me.TextBox6.Name = "TextBox6"
            Me.TextBox6.Style = "color: Black; font-family: Arial Narrow; font-size: 8.25pt; font-weight: normal; " &
    "text-align: left"
            Me.TextBox6.Tag = ""
            Me.TextBox6.Text = "ProgramName"
            Me.TextBox6.Top = 0.3126671!
            Me.TextBox6.Width = 0.916!
            '
            'Label3
            '
            Me.Label3.Height = 0.15625!
            Me.Label3.HyperLink = Nothing
            Me.Label3.Left = 5.75!
            Me.Label3.Name = "Label3"
            Me.Label3.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-weight: bold; text-align: l" &
    "eft; ddo-char-set: 1"
            Me.Label3.Tag = ""
            Me.Label3.Text = "Program ID:"
            Me.Label3.Top = 0.3126671!
            Me.Label3.Width = 0.7083333!
            '
            'Label4
            '
            Me.Label4.Height = 0.1979167!
            Me.Label4.HyperLink = Nothing
            Me.Label4.Left = 0.04159994!
            Me.Label4.Name = "Label4"
            Me.Label4.Style = "color: Navy; font-family: Times New Roman; font-size: 11.25pt; font-style: italic" &
    "; font-weight: bold"
            Me.Label4.Text = "Family Specialist"
            Me.Label4.Top = 1.75!
            Me.Label4.Width = 1.792!
            '
            'TextBox7
            '
            Me.TextBox7.CanGrow = False
            Me.TextBox7.DataField = "SpecialistName"
            Me.TextBox7.Height = 0.1666667!
            Me.TextBox7.Left = 0.04159994!
            Me.TextBox7.Name = "TextBox7"
            Me.TextBox7.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
            Me.TextBox7.Tag = "Source=AgencyName"
            Me.TextBox7.Text = "SpecialistName"
            Me.TextBox7.Top = 1.948!
            Me.TextBox7.Width = 4.708001!
            '
            'Line1
            '
            Me.Line1.Height = 0.0!
            Me.Line1.Left = 0.0!
            Me.Line1.LineWeight = 0.0!
            Me.Line1.Name = "Line1"
            Me.Line1.Tag = ""
            Me.Line1.Top = 2.656!
            Me.Line1.Width = 7.5!
            Me.Line1.X1 = 0.0!
            Me.Line1.X2 = 7.5!
            Me.Line1.Y1 = 2.656!
            Me.Line1.Y2 = 2.656!
            '
            'txtPaymentPlanDate
            '
            Me.txtPaymentPlanDate.DataField = "PaymentPlanDate"
            Me.txtPaymentPlanDate.Height = 0.2083333!
            Me.txtPaymentPlanDate.Left = 0.125!
            Me.txtPaymentPlanDate.Name = "txtPaymentPlanDate"
            Me.txtPaymentPlanDate.Style = "background-color: #FFCC99; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: left"
            Me.txtPaymentPlanDate.Tag = ""
            Me.txtPaymentPlanDate.Text = "PaymentPlanDate"
            Me.txtPaymentPlanDate.Top = 0.646!
            Me.txtPaymentPlanDate.Visible = False
            Me.txtPaymentPlanDate.Width = 0.7083333!
            '
            'FamilyIDFooter
            '
            Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPaymentPlanDate_PageFooter, Me.Line67, Me.Line129, Me.txtAgencyNameF, Me.txtAgencyAddressF, Me.txtAgencyCityF, Me.txtFamilyIdF, Me.Label137, Me.txtPPDueDate, Me.lblPPDueDate, Me.txtProgramIDF, Me.Label141, Me.lblPPAmount, Me.lblPPAmountLine, Me.txtBalanceDueDate, Me.Label162, Me.txtFinalTotalDue, Me.lblAmountDue, Me.txtFinalCurrentCharges, Me.Label127, Me.txtFinalPriorCharges, Me.Label154, Me.txtFamilyNameRemit, Me.txtFamilyAddressRemit, Me.FamilyCityStateZipRemit, Me.txtComments, Me.Label108, Me.txtPayments, Me.Label59, Me.txtAdjustments, Me.Label61, Me.Label64, Me.Line65, Me.txtFinalTotalDueRemit, Me.txtDivision, Me.Label69, Me.lblEnclosed, Me.txtStartDate})
            Me.FamilyIDFooter.Height = 3.0833!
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
            Me.txtPaymentPlanDate_PageFooter.OutputFormat = resources.GetString("txtPaymentPlanDate_PageFooter.OutputFormat")
            Me.txtPaymentPlanDate_PageFooter.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: left"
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
            Me.PaymentPlanFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label12, Me.TextBox11, Me.txtPaymentPlanDate_Footer})
            Me.PaymentPlanFooter.Height = 0.46875!
            Me.PaymentPlanFooter.Name = "PaymentPlanFooter"
            Me.PaymentPlanFooter.Visible = False
            '
            'Label12
            '
            Me.Label12.Height = 0.1979167!
            Me.Label12.HyperLink = Nothing
            Me.Label12.Left = 0.0!
            Me.Label12.Name = "Label12"
            Me.Label12.Style = "color: Navy; font-family: Times New Roman; font-size: 11.25pt; font-style: italic" &
    "; font-weight: bold"
            Me.Label12.Text = "Payment Plan"
            Me.Label12.Top = 0.0!
            Me.Label12.Width = 1.792!
            '
            'TextBox11
            '
            Me.TextBox11.DataField = "PaymentPlanText"
            Me.TextBox11.Height = 0.208!
            Me.TextBox11.Left = 0.0!
            Me.TextBox11.Name = "TextBox11"
            Me.TextBox11.Style = "color: Navy; font-family: Times New Roman; font-size: 11.25pt; font-style: italic" &
    "; font-weight: bold; text-align: left; ddo-char-set: 1"
            Me.TextBox11.Tag = "Source=AgencyCityStateZip"
            Me.TextBox11.Text = "PaymentPlanText"
            Me.TextBox11.Top = 0.26!
            Me.TextBox11.Width = 7.5!
            '
            'txtPaymentPlanDate_Footer
            '
            Me.txtPaymentPlanDate_Footer.DataField = "PaymentPlanDate"
            Me.txtPaymentPlanDate_Footer.Height = 0.1979167!
            Me.txtPaymentPlanDate_Footer.Left = 2.5!
            Me.txtPaymentPlanDate_Footer.Name = "txtPaymentPlanDate_Footer"
            Me.txtPaymentPlanDate_Footer.OutputFormat = resources.GetString("txtPaymentPlanDate_Footer.OutputFormat")
            Me.txtPaymentPlanDate_Footer.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: left"
            Me.txtPaymentPlanDate_Footer.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
            Me.txtPaymentPlanDate_Footer.Tag = ""
            Me.txtPaymentPlanDate_Footer.Text = "PaymentPlanDate"
            Me.txtPaymentPlanDate_Footer.Top = 0.0!
            Me.txtPaymentPlanDate_Footer.Visible = False
            Me.txtPaymentPlanDate_Footer.Width = 0.5416667!
            '
            'FamilyFeeStatementReport_Beanstalk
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
            Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
            Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
            CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtInvoiceID, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtInvoiceDate, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtCharges, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtCredit, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtBalance, System.ComponentModel.ISupportInitialize).EndInit()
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
            CType(Me.txtFamilyNameRemit, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtFamilyAddressRemit, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.FamilyCityStateZipRemit, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtComments, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtPayments, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtAdjustments, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtFinalTotalDueRemit, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtDivision, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtFamilynameF, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtFamilyAddressF, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtFamilyCityF, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtPaymentPlanDate, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtPaymentPlanDate_PageFooter, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtPaymentPlanDate_Footer, System.ComponentModel.ISupportInitialize).EndInit()

        End Sub

    ''' <summary>
    ''' These fields are not in the query. They must be declared here so FetchData can assign them
    ''' for every record.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_Beanstalk_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These names match the DataField of txtStatementPeriod, txtFamilyCityF,
        ' FamilyCityStateZipRemit, txtBalanceDueDate and txtComments, so those controls bind to
        ' the values FetchData writes.
        Me.Fields.Add("StatementPeriod")
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("BalanceDueDate")
        Me.Fields.Add("Comments")
    End Sub

    ''' <summary>
    ''' Runs once per source row. Every computed field is rewritten each time, so no value carries
    ''' over from one row to the next.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_Beanstalk_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' This overwrites the field in place for each record before any control reads it.
        Me.Fields("AgencyPhone").Value = FixPhoneFormat(Me.Fields("AgencyPhone").Value)

        ' Both locals are inferred as Object, which lets them hold the raw field value first and
        ' the formatted string later.
        Dim StartDate = Fields("StatementStart").Value
        Dim StopDate = Fields("StatementStop").Value

        ' A missing start or stop date becomes an empty string, so the period can read "From  To
        ' 12/31/2020".
        If StartDate Is Nothing Or StartDate Is DBNull.Value Then
            StartDate = ""
        Else
            ' Parse and ToShortDateString both follow the current culture, so the printed format
            ' depends on the machine running the report.
            StartDate = DateTime.Parse(StartDate).ToShortDateString
        End If
        If StopDate Is Nothing Or StopDate Is DBNull.Value Then
            StopDate = ""
        Else
            ' A value that is present but not a readable date makes Parse throw, which stops the
            ' report at that row.
            StopDate = DateTime.Parse(StopDate).ToShortDateString
        End If
        ' Example: a start of 1/5/2020 and a stop of 1/31/2020, on a machine using month/day
        ' order, give "From 1/5/2020 To 1/31/2020".
        Fields("StatementPeriod").Value = "From " & StartDate & " To " & StopDate
        ' Stores the combined city, state and zip under FamilyCityStateZip, the DataField of the
        ' header and remittance address lines.
        Fields("FamilyCityStateZip").Value = FixCityStateZip(Fields("FamilyCity").Value, Fields("FamilyState").Value, Fields("FamilyZip").Value, False)
        ' Every record gets the same _DueDate value, and the footer uses it to tell balance
        ' reports from fee statements.
        Fields("BalanceDueDate").Value = Me.Parameters("_DueDate").Value
        ' addParams is filled in ReportStart, which runs before any FetchData, so the comments are
        ' available for every row.
        Fields("Comments").Value = FindParameterValue(addParams, "_Comments")
    End Sub

    ''' <summary>
    ''' Decides for each payment-plan group whether the footer holding the plan text prints. The
    ''' layout sets this footer Visible False, so it shows only when this handler turns it on.
    ''' </summary>
    Private Sub PaymentPlanFooter_Format(sender As Object, e As EventArgs) Handles PaymentPlanFooter.Format
        ' A missing plan date becomes "" here, so the date parsing below is skipped for families
        ' without a plan.
        Dim PaymentPlanDateHF As String = DefaultIfEmpty(txtPaymentPlanDate_Footer.Value, "").ToString
        If PaymentPlanDateHF <> "" Then
            ' they have a payment plan date set
            Dim StartDate = DateTime.Parse(txtStartDate.Value).Date
            ' Emptiness is tested on the footer copy, but this parses the group-header copy of the
            ' same field. Both must hold a parsable date when the footer copy is non-empty.
            Dim PaymentPlanDate = DateTime.Parse(txtPaymentPlanDate.Value).Date
            ' Example: a statement start of 3/1/2020 with a plan date of 3/15/2020 shows the
            ' footer, while a plan date of 2/28/2020 hides it.
            If StartDate <= PaymentPlanDate Then
                ' the payment plan date is in the future so show them
                PaymentPlanFooter.Visible = True
            Else
                ' A plan date before the statement start hides the whole payment-plan footer.
                PaymentPlanFooter.Visible = False
            End If
        Else
            ' there's not a payment plan date set
            PaymentPlanFooter.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Runs once per family, after that family's detail rows and before its footer prints. It sets
    ''' the total, the amount-due wording, and the visibility of the due-date and payment-plan
    ''' lines.
    ''' </summary>
    Private Sub FamilyIDFooter_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format
        ' These four visibilities are set again in the payment-plan block below, and that later
        ' result is what prints.
        lblPPDueDate.Visible = (DefaultIfEmpty(txtPaymentPlanDate_PageFooter.Value, Nothing) <> Nothing)
        txtPPDueDate.Visible = (DefaultIfEmpty(txtPaymentPlanDate_PageFooter.Value, Nothing) <> Nothing)
        lblPPAmount.Visible = (DefaultIfEmpty(txtPaymentPlanDate_PageFooter.Value, Nothing) <> Nothing)
        lblPPAmountLine.Visible = (DefaultIfEmpty(txtPaymentPlanDate_PageFooter.Value, Nothing) <> Nothing)

        'Prepoulate the Total Amount Due
        txtFinalTotalDue.Value = txtFinalPriorCharges.Value - txtPayments.Value + txtAdjustments.Value + txtFinalCurrentCharges.Value
        ' This copy must come after the total is computed, or the stub shows the value from the
        ' previous family.
        txtFinalTotalDueRemit.Value = txtFinalTotalDue.Value

        '  First check if they passed in BalanceDueDate
        If DefaultIfEmpty(txtBalanceDueDate.Value, "").ToString <> "" Then  ' They did pass in a balance due date. This is a multiple family balance (or single family balance) report
            ' Now check if this is a fee statement
            If txtFinalTotalDue.Value = 0 Then  ' this is a balance report
                ' A zero total keeps the "Total Amount Due:" wording but hides the due date, since
                ' nothing is owed by then.
                lblAmountDue.Value = "Total Amount Due:"
                txtBalanceDueDate.Visible = False
                Label162.Visible = False
            ElseIf txtFinalTotalDue.Value < 0 Then
                ' Example: prior 100 - payments 150 + adjustments 0 + current 20 = -30, which
                ' prints as "Credit Balance:" with no due date.
                lblAmountDue.Value = "Credit Balance:"
                txtBalanceDueDate.Visible = False
                Label162.Visible = False
            Else
                ' Example: prior 200 - payments 50 + adjustments 10 + current 40 = 200. That
                ' positive total shows "Total Amount Due:" together with the Balance Due By date.
                lblAmountDue.Value = "Total Amount Due:"
                txtBalanceDueDate.Visible = True
                Label162.Visible = True
            End If
        Else  ' They didn't pass in BalanceDueDate so this is a fee statement
            ' With no _DueDate value, the balance-due line never shows, whatever the total.
            txtBalanceDueDate.Visible = False
            Label162.Visible = False
        End If


        ' Check for payment plan and if they passed in BalanceDueDate
        If DefaultIfEmpty(txtPaymentPlanDate.Value, "").ToString = "" Then   ' There's no payment plan
            ' This branch tests the header copy, txtPaymentPlanDate, rather than
            ' txtPaymentPlanDate_PageFooter, which the first four assignments read.
            lblPPAmount.Visible = False
            lblPPAmountLine.Visible = False
            txtPPDueDate.Visible = False
            lblPPDueDate.Visible = False
        Else  '  There's a payment plan date
            ' txtStartDate is a hidden footer copy of StatementStart. An empty or unparsable start
            ' date makes Parse throw here.
            Dim StartDate = DateTime.Parse(txtStartDate.Value).Date
            ' Uses the same two hidden controls and the same on-or-after date test as
            ' PaymentPlanFooter_Format.
            Dim PaymentPlanDate = DateTime.Parse(txtPaymentPlanDate.Value).Date
            ' Only the date parts are compared, so a plan date equal to the statement start still
            ' counts as current.
            If StartDate <= PaymentPlanDate Then
                ' The payment plan date is in the future
                ' Check whether their are prior charges
                lblPPAmount.Visible = True
                ' The amount label and its underline print for any plan dated on or after the
                ' statement start, whatever the prior charges.
                lblPPAmountLine.Visible = True
                ' The due date appears only when prior charges are positive. With zero or credit
                ' prior charges, only the amount label and its line show.
                If txtFinalPriorCharges.Value > 0 Then  ' is a prior balance
                    ' This is a payment plan
                    txtPPDueDate.Value = txtPaymentPlanDate.Value
                    ' Example: prior charges of 75 with a plan date of 4/1/2020 and a start of
                    ' 3/1/2020 show "Payment Plan Due By:" with the plan date. Prior charges of 0
                    ' hide both items.
                    txtPPDueDate.Visible = True
                    lblPPDueDate.Visible = True
                Else  ' there are no prior charges. This is probably a fee statement
                    txtPPDueDate.Visible = False
                    lblPPDueDate.Visible = False
                End If
            Else
                ' The payment plan date is in the past
                lblPPAmount.Visible = False
                lblPPAmountLine.Visible = False
                txtPPDueDate.Visible = False
                lblPPDueDate.Visible = False
            End If
        End If

    End Sub


    ''' <summary>
    ''' Example: parameters named "_DueDate", "_Comments" and "FamilyID" add two entries. FetchData
    ''' still reads _DueDate from Me.Parameters, not from addParams.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_Beanstalk_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        ' Only parameters whose names begin with an underscore are gathered, keeping their leading
        ' underscore, so lookups such as "_Comments" must use that exact name.
        For Each param In Me.Parameters
            ' An empty key gives an empty Left result and is skipped, as is any key whose first
            ' character is not an underscore.
            If Left(param.Key, 1) = "_" Then
                ' The value is converted to the parameter's declared type first, and DBNull.Value
                ' is passed as the fallback for an empty value.
                addParams.Add(New SqlParameter(param.Key, DefaultIfEmpty(FixDataType(param.Value, param.Type), DBNull.Value)))
            End If
        Next
    End Sub

End Class
