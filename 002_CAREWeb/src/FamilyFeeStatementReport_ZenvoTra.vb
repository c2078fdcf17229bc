' Builds a printable fee statement for each family from one query's rows, grouped by FamilyID,
' then a subtotal band, then PaymentPlan, with one detail line per charge. Report events fill the
' layout as it runs. ReportStart copies caller parameters into addParams, and DataInitialize
' declares computed fields that FetchData fills on every record. The format handlers decide, at
' print time, whether the payment-plan footer shows and which page title prints. The layout and
' data binding come only from InitializeComponent, which the constructor runs before anything
' else.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class FamilyFeeStatementReport_ZenvoTra
	Inherits GrapeCity.ActiveReports.SectionReport
	''' <summary>
	''' Filled in ReportStart with one SqlParameter per report parameter whose key starts with "_",
	''' keeping the key as the parameter name.
	''' </summary>
	Private addParams As New List(Of SqlClient.SqlParameter)

	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

#Region "ActiveReports Designer generated code"
	Protected Overrides Sub Dispose(disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub
	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
	''' <summary>
	''' The page footer has zero height, so the remittance stub prints through FamilyIDFooter
	''' instead, which is pinned to the page bottom.
	''' </summary>
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyFeeStatementReport_ZenvoTra))
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
		Me.lblHeader = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtStatementPeriod = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
		Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtAgencyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtAgencyCityStZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.txtInvoiceDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
		Me.lblPPDueDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtFinalTotalDue = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.lblAmountDue = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtFinalPriorCharges = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label154 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtFamilyNameRemit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtFamilyAddressRemit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.FamilyCityStateZipRemit = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtPayments = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.txtFamilynameF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtFamilyAddressF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtFamilyCityF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtPaymentPlanDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.txtPaymentPlanDate_PageFooter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.PaymentPlanHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.PaymentPlanFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtPaymentPlanDate_Footer = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtPaymentPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.SubTotalHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.SubTotalFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		CType(Me.lblHeader, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtInvoiceDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtBalance, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblEnclosed, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAgencyNameF, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAgencyAddressF, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAgencyCityF, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFamilyIdF, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPPDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFinalTotalDue, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFinalPriorCharges, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label154, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFamilyNameRemit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFamilyAddressRemit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.FamilyCityStateZipRemit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPayments, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFamilynameF, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFamilyAddressF, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFamilyCityF, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPaymentPlanDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPaymentPlanDate_PageFooter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPaymentPlanDate_Footer, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPaymentPlan, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'PageHeader
		'
		Me.PageHeader.BackColor = System.Drawing.Color.White
		Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblHeader, Me.Label6, Me.txtStatementPeriod, Me.ReportInfo1})
		Me.PageHeader.Height = 0.4166666!
		Me.PageHeader.Name = "PageHeader"
		'
		'lblHeader
		'
		Me.lblHeader.Height = 0.4166667!
		Me.lblHeader.HyperLink = Nothing
		Me.lblHeader.Left = 0.0!
		Me.lblHeader.Name = "lblHeader"
		Me.lblHeader.Style = "color: Navy; font-family: Times New Roman; font-size: 24pt; font-style: italic; fo" &
	"nt-weight: bold; text-align: center"
		Me.lblHeader.Tag = ""
		Me.lblHeader.Text = "Family Fee Statement"
		Me.lblHeader.Top = 0.0!
		Me.lblHeader.Width = 7.5!
		'
		'Label6
		'
		Me.Label6.Height = 0.205!
		Me.Label6.HyperLink = Nothing
		Me.Label6.Left = 0.0!
		Me.Label6.Name = "Label6"
		Me.Label6.Style = "color: #333399; font-size: 12pt; font-style: italic; font-weight: bold; text-alig" &
	"n: left; ddo-char-set: 0"
		Me.Label6.Tag = ""
		Me.Label6.Text = "Date Printed:"
		Me.Label6.Top = 0.0!
		Me.Label6.Width = 1.124!
		'
		'txtStatementPeriod
		'
		Me.txtStatementPeriod.DataField = "StatementPeriod"
		Me.txtStatementPeriod.Height = 0.2083333!
		Me.txtStatementPeriod.Left = 5.365!
		Me.txtStatementPeriod.Name = "txtStatementPeriod"
		Me.txtStatementPeriod.Style = "background-color: White; color: #333399; font-size: 12pt; font-style: italic; f" &
	"ont-weight: bold; text-align: center"
		Me.txtStatementPeriod.Tag = ""
		Me.txtStatementPeriod.Text = "=""From "" & [StatementStart] & "" To "" & [StatementStop]"
		Me.txtStatementPeriod.Top = 0.0!
		Me.txtStatementPeriod.Width = 2.135!
		'
		'ReportInfo1
		'
		Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy}"
		Me.ReportInfo1.Height = 0.20875!
		Me.ReportInfo1.Left = 1.124!
		Me.ReportInfo1.Name = "ReportInfo1"
		Me.ReportInfo1.Style = "color: #333399; font-size: 12pt; font-style: italic; font-weight: bold; ddo-char" &
	"-set: 0"
		Me.ReportInfo1.Top = 0.0!
		Me.ReportInfo1.Width = 0.9370002!
		'
		'txtAgencyName
		'
		Me.txtAgencyName.DataField = "AgencyName"
		Me.txtAgencyName.Height = 0.1666667!
		Me.txtAgencyName.Left = 4.885!
		Me.txtAgencyName.Name = "txtAgencyName"
		Me.txtAgencyName.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
	"al; text-align: left; ddo-char-set: 0"
		Me.txtAgencyName.Tag = "Source=AgencyName"
		Me.txtAgencyName.Text = "AgencyName"
		Me.txtAgencyName.Top = 0.1366659!
		Me.txtAgencyName.Width = 2.563334!
		'
		'txtAgencyAddress
		'
		Me.txtAgencyAddress.DataField = "AgencyAddress"
		Me.txtAgencyAddress.Height = 0.1666667!
		Me.txtAgencyAddress.Left = 4.884666!
		Me.txtAgencyAddress.Name = "txtAgencyAddress"
		Me.txtAgencyAddress.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
	"al; text-align: left; ddo-char-set: 0"
		Me.txtAgencyAddress.Tag = "Source=AgencyAddress"
		Me.txtAgencyAddress.Text = "AgencyAddress"
		Me.txtAgencyAddress.Top = 0.3030001!
		Me.txtAgencyAddress.Width = 2.563669!
		'
		'txtAgencyCityStZip
		'
		Me.txtAgencyCityStZip.DataField = "AgencyCityStZip"
		Me.txtAgencyCityStZip.Height = 0.1666667!
		Me.txtAgencyCityStZip.Left = 4.884666!
		Me.txtAgencyCityStZip.Name = "txtAgencyCityStZip"
		Me.txtAgencyCityStZip.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
	"al; text-align: left; ddo-char-set: 0"
		Me.txtAgencyCityStZip.Tag = "Source=AgencyCityStateZip"
		Me.txtAgencyCityStZip.Text = "AgencyCityStZip"
		Me.txtAgencyCityStZip.Top = 0.4696661!
		Me.txtAgencyCityStZip.Width = 2.563334!
		'
		'txtAgencyPhone
		'
		Me.txtAgencyPhone.DataField = "AgencyPhone"
		Me.txtAgencyPhone.Height = 0.1666667!
		Me.txtAgencyPhone.Left = 4.884666!
		Me.txtAgencyPhone.Name = "txtAgencyPhone"
		Me.txtAgencyPhone.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
	"al; text-align: left; ddo-char-set: 0"
		Me.txtAgencyPhone.Tag = "Source=AgencyPhone"
		Me.txtAgencyPhone.Text = "AgencyPhone"
		Me.txtAgencyPhone.Top = 0.6363331!
		Me.txtAgencyPhone.Width = 2.563334!
		'
		'txtStartDate
		'
		Me.txtStartDate.DataField = "StatementStart"
		Me.txtStartDate.Height = 0.1666667!
		Me.txtStartDate.Left = 0.708!
		Me.txtStartDate.Name = "txtStartDate"
		Me.txtStartDate.Style = "background-color: #00CCFF; color: Black; font-family: Times New Roman; font-weig" &
	"ht: bold; text-align: center"
		Me.txtStartDate.Tag = ""
		Me.txtStartDate.Text = "StatementStart"
		Me.txtStartDate.Top = 0.6770001!
		Me.txtStartDate.Visible = False
		Me.txtStartDate.Width = 0.5833333!
		'
		'Detail1
		'
		Me.Detail1.BackColor = System.Drawing.Color.White
		Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtInvoiceDate, Me.txtDescription, Me.txtBalance})
		Me.Detail1.Height = 0.2083333!
		Me.Detail1.KeepTogether = True
		Me.Detail1.Name = "Detail1"
		'
		'txtInvoiceDate
		'
		Me.txtInvoiceDate.DataField = "InvoiceDateChar"
		Me.txtInvoiceDate.Height = 0.1979167!
		Me.txtInvoiceDate.Left = 0.0!
		Me.txtInvoiceDate.Name = "txtInvoiceDate"
		Me.txtInvoiceDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weigh" &
	"t: normal; text-align: center"
		Me.txtInvoiceDate.Tag = ""
		Me.txtInvoiceDate.Text = "InvoiceDateChar"
		Me.txtInvoiceDate.Top = 0.01!
		Me.txtInvoiceDate.Width = 0.625!
		'
		'txtDescription
		'
		Me.txtDescription.DataField = "Description"
		Me.txtDescription.Height = 0.1979167!
		Me.txtDescription.Left = 0.666!
		Me.txtDescription.Name = "txtDescription"
		Me.txtDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weigh" &
	"t: normal; text-align: left"
		Me.txtDescription.Tag = ""
		Me.txtDescription.Text = "Description"
		Me.txtDescription.Top = 0.01!
		Me.txtDescription.Width = 5.708668!
		'
		'txtBalance
		'
		Me.txtBalance.DataField = "Balance"
		Me.txtBalance.Height = 0.1979167!
		Me.txtBalance.Left = 6.458!
		Me.txtBalance.Name = "txtBalance"
		Me.txtBalance.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.txtBalance.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
	" normal; text-align: right"
		Me.txtBalance.Tag = ""
		Me.txtBalance.Text = "Balance"
		Me.txtBalance.Top = 0.01041667!
		Me.txtBalance.Width = 0.9590001!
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
		Me.lblEnclosed.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
	"ont-weight: bold; text-align: right"
		Me.lblEnclosed.Tag = ""
		Me.lblEnclosed.Text = "Total Amount Enclosed:"
		Me.lblEnclosed.Top = 1.177!
		Me.lblEnclosed.Width = 1.604167!
		'
		'Line67
		'
		Me.Line67.Height = 0.0!
		Me.Line67.Left = 5.947917!
		Me.Line67.LineWeight = 2.0!
		Me.Line67.Name = "Line67"
		Me.Line67.Tag = ""
		Me.Line67.Top = 1.385334!
		Me.Line67.Width = 1.416666!
		Me.Line67.X1 = 5.947917!
		Me.Line67.X2 = 7.364583!
		Me.Line67.Y1 = 1.385334!
		Me.Line67.Y2 = 1.385334!
		'
		'Line129
		'
		Me.Line129.Height = 0.0!
		Me.Line129.Left = 0.0!
		Me.Line129.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
		Me.Line129.LineWeight = 0.0!
		Me.Line129.Name = "Line129"
		Me.Line129.Tag = ""
		Me.Line129.Top = 1.010667!
		Me.Line129.Width = 7.416667!
		Me.Line129.X1 = 0.0!
		Me.Line129.X2 = 7.416667!
		Me.Line129.Y1 = 1.010667!
		Me.Line129.Y2 = 1.010667!
		'
		'txtAgencyNameF
		'
		Me.txtAgencyNameF.DataField = "AgencyNameFooter"
		Me.txtAgencyNameF.Height = 0.1666667!
		Me.txtAgencyNameF.Left = 4.708333!
		Me.txtAgencyNameF.Name = "txtAgencyNameF"
		Me.txtAgencyNameF.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
	"t: 1"
		Me.txtAgencyNameF.Tag = "Source=AgencyName"
		Me.txtAgencyNameF.Text = "AgencyNameFooter"
		Me.txtAgencyNameF.Top = 1.719!
		Me.txtAgencyNameF.Width = 2.5!
		'
		'txtAgencyAddressF
		'
		Me.txtAgencyAddressF.DataField = "AgencyAddressFooter"
		Me.txtAgencyAddressF.Height = 0.1666667!
		Me.txtAgencyAddressF.Left = 4.708333!
		Me.txtAgencyAddressF.Name = "txtAgencyAddressF"
		Me.txtAgencyAddressF.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
	"t: 1"
		Me.txtAgencyAddressF.Tag = "Source=AgencyAddress"
		Me.txtAgencyAddressF.Text = "AgencyAddressFooter"
		Me.txtAgencyAddressF.Top = 1.885667!
		Me.txtAgencyAddressF.Width = 2.5!
		'
		'txtAgencyCityF
		'
		Me.txtAgencyCityF.DataField = "AgencyCityStZipFooter"
		Me.txtAgencyCityF.Height = 0.1666667!
		Me.txtAgencyCityF.Left = 4.708333!
		Me.txtAgencyCityF.Name = "txtAgencyCityF"
		Me.txtAgencyCityF.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
	"t: 1"
		Me.txtAgencyCityF.Tag = "Source=AgencyCityStateZip"
		Me.txtAgencyCityF.Text = "AgencyCityStZipFooter"
		Me.txtAgencyCityF.Top = 2.052334!
		Me.txtAgencyCityF.Width = 2.5!
		'
		'txtFamilyIdF
		'
		Me.txtFamilyIdF.DataField = "FamilyID"
		Me.txtFamilyIdF.Height = 0.1555556!
		Me.txtFamilyIdF.Left = 0.8333333!
		Me.txtFamilyIdF.Name = "txtFamilyIdF"
		Me.txtFamilyIdF.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
	" text-align: left; ddo-char-set: 1"
		Me.txtFamilyIdF.Tag = "Source=FamilyID"
		Me.txtFamilyIdF.Text = "FamilyID"
		Me.txtFamilyIdF.Top = 1.177333!
		Me.txtFamilyIdF.Width = 0.875!
		'
		'Label137
		'
		Me.Label137.Height = 0.15625!
		Me.Label137.HyperLink = Nothing
		Me.Label137.Left = 0.25!
		Me.Label137.Name = "Label137"
		Me.Label137.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
	" text-align: left; ddo-char-set: 1"
		Me.Label137.Tag = ""
		Me.Label137.Text = "Family ID:"
		Me.Label137.Top = 1.177333!
		Me.Label137.Width = 0.5833333!
		'
		'lblPPDueDate
		'
		Me.lblPPDueDate.Height = 0.208!
		Me.lblPPDueDate.HyperLink = Nothing
		Me.lblPPDueDate.Left = 3.49!
		Me.lblPPDueDate.Name = "lblPPDueDate"
		Me.lblPPDueDate.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal" &
	"; text-align: right; ddo-char-set: 0"
		Me.lblPPDueDate.Tag = ""
		Me.lblPPDueDate.Text = "Payment Plan Remaining Balance:"
		Me.lblPPDueDate.Top = 0.448!
		Me.lblPPDueDate.Width = 3.042!
		'
		'txtFinalTotalDue
		'
		Me.txtFinalTotalDue.DataField = "OverallTotal"
		Me.txtFinalTotalDue.Height = 0.2083333!
		Me.txtFinalTotalDue.Left = 6.532001!
		Me.txtFinalTotalDue.Name = "txtFinalTotalDue"
		Me.txtFinalTotalDue.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.txtFinalTotalDue.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
	": normal; text-align: right"
		Me.txtFinalTotalDue.Tag = ""
		Me.txtFinalTotalDue.Text = "OverallTotal"
		Me.txtFinalTotalDue.Top = 0.593!
		Me.txtFinalTotalDue.Width = 0.8850002!
		'
		'lblAmountDue
		'
		Me.lblAmountDue.Height = 0.2083333!
		Me.lblAmountDue.HyperLink = Nothing
		Me.lblAmountDue.Left = 4.948001!
		Me.lblAmountDue.Name = "lblAmountDue"
		Me.lblAmountDue.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
	"t"
		Me.lblAmountDue.Tag = ""
		Me.lblAmountDue.Text = "Total Due:"
		Me.lblAmountDue.Top = 0.593!
		Me.lblAmountDue.Width = 1.583333!
		'
		'txtFinalPriorCharges
		'
		Me.txtFinalPriorCharges.DataField = "FeeTotal"
		Me.txtFinalPriorCharges.Height = 0.2083333!
		Me.txtFinalPriorCharges.Left = 6.532!
		Me.txtFinalPriorCharges.Name = "txtFinalPriorCharges"
		Me.txtFinalPriorCharges.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.txtFinalPriorCharges.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
	": normal; text-align: right"
		Me.txtFinalPriorCharges.Tag = ""
		Me.txtFinalPriorCharges.Text = "FeeTotal"
		Me.txtFinalPriorCharges.Top = 0.177!
		Me.txtFinalPriorCharges.Width = 0.8850002!
		'
		'Label154
		'
		Me.Label154.Height = 0.198!
		Me.Label154.HyperLink = Nothing
		Me.Label154.Left = 4.313!
		Me.Label154.Name = "Label154"
		Me.Label154.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
	"t"
		Me.Label154.Tag = ""
		Me.Label154.Text = "Monthly Fee Due By:"
		Me.Label154.Top = 0.177!
		Me.Label154.Width = 1.583333!
		'
		'txtFamilyNameRemit
		'
		Me.txtFamilyNameRemit.DataField = "FamilyName"
		Me.txtFamilyNameRemit.Height = 0.1666667!
		Me.txtFamilyNameRemit.Left = 0.25!
		Me.txtFamilyNameRemit.Name = "txtFamilyNameRemit"
		Me.txtFamilyNameRemit.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
	"t: 1"
		Me.txtFamilyNameRemit.Tag = "Source=FamilyName"
		Me.txtFamilyNameRemit.Text = "FamilyName"
		Me.txtFamilyNameRemit.Top = 1.551306!
		Me.txtFamilyNameRemit.Width = 2.458333!
		'
		'txtFamilyAddressRemit
		'
		Me.txtFamilyAddressRemit.DataField = "FamilyAddress"
		Me.txtFamilyAddressRemit.Height = 0.1666667!
		Me.txtFamilyAddressRemit.Left = 0.25!
		Me.txtFamilyAddressRemit.Name = "txtFamilyAddressRemit"
		Me.txtFamilyAddressRemit.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
	"t: 1"
		Me.txtFamilyAddressRemit.Tag = "Source=FamilyAddress"
		Me.txtFamilyAddressRemit.Text = "FamilyAddress"
		Me.txtFamilyAddressRemit.Top = 1.718667!
		Me.txtFamilyAddressRemit.Width = 2.458333!
		'
		'FamilyCityStateZipRemit
		'
		Me.FamilyCityStateZipRemit.DataField = "FamilyCityStateZip"
		Me.FamilyCityStateZipRemit.Height = 0.1666667!
		Me.FamilyCityStateZipRemit.Left = 0.25!
		Me.FamilyCityStateZipRemit.Name = "FamilyCityStateZipRemit"
		Me.FamilyCityStateZipRemit.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
	"t: 1"
		Me.FamilyCityStateZipRemit.Tag = "Source=FamilyCityStateZip"
		Me.FamilyCityStateZipRemit.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
		Me.FamilyCityStateZipRemit.Top = 1.885334!
		Me.FamilyCityStateZipRemit.Width = 2.458333!
		'
		'txtPayments
		'
		Me.txtPayments.DataField = "PaymentPlanTotal"
		Me.txtPayments.Height = 0.2083333!
		Me.txtPayments.Left = 6.532001!
		Me.txtPayments.Name = "txtPayments"
		Me.txtPayments.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.txtPayments.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
	" normal; text-align: right"
		Me.txtPayments.Tag = ""
		Me.txtPayments.Text = "PaymentPlanTotal"
		Me.txtPayments.Top = 0.385!
		Me.txtPayments.Width = 0.8850002!
		'
		'Label59
		'
		Me.Label59.Height = 0.208!
		Me.Label59.HyperLink = Nothing
		Me.Label59.Left = 4.313!
		Me.Label59.Name = "Label59"
		Me.Label59.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
	"t"
		Me.Label59.Tag = ""
		Me.Label59.Text = "Payment Plan Due By:"
		Me.Label59.Top = 0.385!
		Me.Label59.Width = 1.583333!
		'
		'FamilyIDHeader
		'
		Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilynameF, Me.txtFamilyAddressF, Me.txtFamilyCityF, Me.TextBox5, Me.Label2, Me.txtPaymentPlanDate, Me.txtAgencyName, Me.txtAgencyAddress, Me.txtAgencyCityStZip, Me.txtAgencyPhone, Me.TextBox1, Me.Label1, Me.TextBox2, Me.Label13, Me.TextBox3, Me.Label14})
		Me.FamilyIDHeader.DataField = "FamilyID"
		Me.FamilyIDHeader.Height = 0.9277499!
		Me.FamilyIDHeader.Name = "FamilyIDHeader"
		'
		'txtFamilynameF
		'
		Me.txtFamilynameF.CanGrow = False
		Me.txtFamilynameF.DataField = "FamilyName"
		Me.txtFamilynameF.Height = 0.1666667!
		Me.txtFamilynameF.Left = 0.04240006!
		Me.txtFamilynameF.Name = "txtFamilynameF"
		Me.txtFamilynameF.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
	"al; text-align: left; ddo-char-set: 0"
		Me.txtFamilynameF.Tag = "Source=FamilyName"
		Me.txtFamilynameF.Text = "FamilyName"
		Me.txtFamilynameF.Top = 0.2936999!
		Me.txtFamilynameF.Width = 2.021!
		'
		'txtFamilyAddressF
		'
		Me.txtFamilyAddressF.CanGrow = False
		Me.txtFamilyAddressF.DataField = "FamilyAddress"
		Me.txtFamilyAddressF.Height = 0.1666667!
		Me.txtFamilyAddressF.Left = 0.042!
		Me.txtFamilyAddressF.Name = "txtFamilyAddressF"
		Me.txtFamilyAddressF.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
	"al; text-align: left; ddo-char-set: 0"
		Me.txtFamilyAddressF.Tag = "Source=FamilyAddress"
		Me.txtFamilyAddressF.Text = "FamilyAddress"
		Me.txtFamilyAddressF.Top = 0.46!
		Me.txtFamilyAddressF.Width = 2.021!
		'
		'txtFamilyCityF
		'
		Me.txtFamilyCityF.CanGrow = False
		Me.txtFamilyCityF.DataField = "FamilyCityStateZip"
		Me.txtFamilyCityF.Height = 0.1666667!
		Me.txtFamilyCityF.Left = 0.042!
		Me.txtFamilyCityF.Name = "txtFamilyCityF"
		Me.txtFamilyCityF.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
	"al; text-align: left; ddo-char-set: 0"
		Me.txtFamilyCityF.Tag = "Source=FamilyCityStateZip"
		Me.txtFamilyCityF.Text = "=FixCityStateZip([FamilyCity],[FamilyState],[FamilyZip])"
		Me.txtFamilyCityF.Top = 0.6269999!
		Me.txtFamilyCityF.Width = 2.021!
		'
		'TextBox5
		'
		Me.TextBox5.CanGrow = False
		Me.TextBox5.DataField = "FamilyID"
		Me.TextBox5.Height = 0.1666667!
		Me.TextBox5.Left = 0.7920001!
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norm" &
	"al; text-align: left; ddo-char-set: 0"
		Me.TextBox5.Tag = "Source=FamilyID"
		Me.TextBox5.Text = "FamilyID"
		Me.TextBox5.Top = 0.137!
		Me.TextBox5.Width = 0.916!
		'
		'Label2
		'
		Me.Label2.Height = 0.15625!
		Me.Label2.HyperLink = Nothing
		Me.Label2.Left = 0.04200006!
		Me.Label2.Name = "Label2"
		Me.Label2.Style = "color: Navy; font-family: Times New Roman; font-size: 9.75pt; font-weight: normal" &
	"; text-align: left; ddo-char-set: 0"
		Me.Label2.Tag = ""
		Me.Label2.Text = "Family ID:"
		Me.Label2.Top = 0.137!
		Me.Label2.Width = 0.7083333!
		'
		'txtPaymentPlanDate
		'
		Me.txtPaymentPlanDate.DataField = "PaymentPlanDate"
		Me.txtPaymentPlanDate.Height = 0.2083333!
		Me.txtPaymentPlanDate.Left = 2.26!
		Me.txtPaymentPlanDate.Name = "txtPaymentPlanDate"
		Me.txtPaymentPlanDate.Style = "background-color: #FFCC99; color: Black; font-size: 8pt; font-weight: normal; te" &
	"xt-align: left"
		Me.txtPaymentPlanDate.Tag = ""
		Me.txtPaymentPlanDate.Text = "PaymentPlanDate"
		Me.txtPaymentPlanDate.Top = 0.7090001!
		Me.txtPaymentPlanDate.Visible = False
		Me.txtPaymentPlanDate.Width = 0.7083333!
		'
		'TextBox1
		'
		Me.TextBox1.CanGrow = False
		Me.TextBox1.DataField = "PrimarySpecialistName"
		Me.TextBox1.Height = 0.1666667!
		Me.TextBox1.Left = 3.322!
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
	"l; text-align: left; ddo-char-set: 0"
		Me.TextBox1.Tag = "Source=FamilyID"
		Me.TextBox1.Text = "PrimarySpecialist"
		Me.TextBox1.Top = 0.137!
		Me.TextBox1.Width = 1.386!
		'
		'Label1
		'
		Me.Label1.Height = 0.15625!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 2.208!
		Me.Label1.Name = "Label1"
		Me.Label1.Style = "color: Navy; font-family: Times New Roman; font-size: 9.75pt; font-weight: normal" &
	"; text-align: left; ddo-char-set: 0"
		Me.Label1.Tag = ""
		Me.Label1.Text = "Family Technician:"
		Me.Label1.Top = 0.137!
		Me.Label1.Width = 1.114335!
		'
		'TextBox2
		'
		Me.TextBox2.CanGrow = False
		Me.TextBox2.DataField = "PrimarySpecialistEmail"
		Me.TextBox2.Height = 0.1666667!
		Me.TextBox2.Left = 2.634!
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
	"l; text-align: left; ddo-char-set: 0"
		Me.TextBox2.Tag = ""
		Me.TextBox2.Text = "PrimarySpecialistEmail"
		Me.TextBox2.Top = 0.48!
		Me.TextBox2.Width = 2.074!
		'
		'Label13
		'
		Me.Label13.Height = 0.15625!
		Me.Label13.HyperLink = Nothing
		Me.Label13.Left = 2.208!
		Me.Label13.Name = "Label13"
		Me.Label13.Style = "color: Navy; font-family: Times New Roman; font-size: 9.75pt; font-weight: normal" &
	"; text-align: left; ddo-char-set: 0"
		Me.Label13.Tag = ""
		Me.Label13.Text = "Email:"
		Me.Label13.Top = 0.48!
		Me.Label13.Width = 0.4263346!
		'
		'TextBox3
		'
		Me.TextBox3.CanGrow = False
		Me.TextBox3.DataField = "PrimarySpecialistPhoneNumber"
		Me.TextBox3.Height = 0.1666667!
		Me.TextBox3.Left = 2.958!
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
	"l; text-align: left; ddo-char-set: 0"
		Me.TextBox3.Tag = ""
		Me.TextBox3.Text = "PrimarySpecialistPhoneNuber"
		Me.TextBox3.Top = 0.313!
		Me.TextBox3.Width = 1.75!
		'
		'Label14
		'
		Me.Label14.Height = 0.15625!
		Me.Label14.HyperLink = Nothing
		Me.Label14.Left = 2.208!
		Me.Label14.Name = "Label14"
		Me.Label14.Style = "color: Navy; font-family: Times New Roman; font-size: 9.75pt; font-weight: normal" &
	"; text-align: left; ddo-char-set: 0"
		Me.Label14.Tag = ""
		Me.Label14.Text = "Direct Line:"
		Me.Label14.Top = 0.313!
		Me.Label14.Width = 0.75!
		'
		'Label11
		'
		Me.Label11.Height = 0.1979167!
		Me.Label11.HyperLink = Nothing
		Me.Label11.Left = 6.375!
		Me.Label11.Name = "Label11"
		Me.Label11.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: rig" &
	"ht"
		Me.Label11.Text = "Amount"
		Me.Label11.Top = 0.48!
		Me.Label11.Width = 1.041999!
		'
		'Label8
		'
		Me.Label8.Height = 0.1979167!
		Me.Label8.HyperLink = Nothing
		Me.Label8.Left = 0.6659998!
		Me.Label8.Name = "Label8"
		Me.Label8.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: cen" &
	"ter"
		Me.Label8.Text = "Description"
		Me.Label8.Top = 0.4795833!
		Me.Label8.Width = 5.709001!
		'
		'Label7
		'
		Me.Label7.Height = 0.1979167!
		Me.Label7.HyperLink = Nothing
		Me.Label7.Left = 0.0!
		Me.Label7.Name = "Label7"
		Me.Label7.Style = "font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: cen" &
	"ter"
		Me.Label7.Text = "Date"
		Me.Label7.Top = 0.48!
		Me.Label7.Width = 0.666!
		'
		'Line1
		'
		Me.Line1.Height = 0.0!
		Me.Line1.Left = 0.0!
		Me.Line1.LineWeight = 0.0!
		Me.Line1.Name = "Line1"
		Me.Line1.Tag = ""
		Me.Line1.Top = 0.6879998!
		Me.Line1.Width = 7.5!
		Me.Line1.X1 = 0.0!
		Me.Line1.X2 = 7.5!
		Me.Line1.Y1 = 0.6879998!
		Me.Line1.Y2 = 0.6879998!
		'
		'FamilyIDFooter
		'
		Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPaymentPlanDate_PageFooter, Me.Line67, Me.Line129, Me.txtAgencyNameF, Me.txtAgencyAddressF, Me.txtAgencyCityF, Me.txtFamilyIdF, Me.Label137, Me.txtFamilyNameRemit, Me.txtFamilyAddressRemit, Me.FamilyCityStateZipRemit, Me.lblEnclosed, Me.txtStartDate, Me.Label15, Me.Label3, Me.Label4, Me.Label5, Me.TextBox6})
		Me.FamilyIDFooter.Height = 2.302334!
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
		Me.txtPaymentPlanDate_PageFooter.OutputFormat = ""
		Me.txtPaymentPlanDate_PageFooter.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
	" bold; text-align: left"
		Me.txtPaymentPlanDate_PageFooter.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.txtPaymentPlanDate_PageFooter.Tag = ""
		Me.txtPaymentPlanDate_PageFooter.Text = "PaymentPlanDate"
		Me.txtPaymentPlanDate_PageFooter.Top = 0.6770001!
		Me.txtPaymentPlanDate_PageFooter.Visible = False
		Me.txtPaymentPlanDate_PageFooter.Width = 0.5416667!
		'
		'Label15
		'
		Me.Label15.Height = 0.2189999!
		Me.Label15.HyperLink = Nothing
		Me.Label15.Left = 4.083!
		Me.Label15.Name = "Label15"
		Me.Label15.Style = "color: Navy; font-family: Arial; font-size: 8pt; font-weight: bold; text-align: l" &
	"eft; ddo-char-set: 1"
		Me.Label15.Tag = ""
		Me.Label15.Text = "Mail To:"
		Me.Label15.Top = 1.718667!
		Me.Label15.Width = 0.563334!
		'
		'Label3
		'
		Me.Label3.Height = 0.1979167!
		Me.Label3.HyperLink = Nothing
		Me.Label3.Left = 0.0!
		Me.Label3.Name = "Label3"
		Me.Label3.Style = "font-family: Times New Roman; text-align: center"
		Me.Label3.Text = "Detach Bottom Portion & Return With Payment"
		Me.Label3.Top = 0.7500001!
		Me.Label3.Width = 7.417!
		'
		'Label4
		'
		Me.Label4.Height = 0.1979167!
		Me.Label4.HyperLink = Nothing
		Me.Label4.Left = 4.083!
		Me.Label4.Name = "Label4"
		Me.Label4.Style = "font-family: Times New Roman"
		Me.Label4.Text = "Make check payable to GARNELIN FSS"
		Me.Label4.Top = 1.458!
		Me.Label4.Width = 2.979084!
		'
		'Label5
		'
		Me.Label5.Height = 0.1979167!
		Me.Label5.HyperLink = Nothing
		Me.Label5.Left = 0.0!
		Me.Label5.Name = "Label5"
		Me.Label5.Style = "font-family: Times New Roman; font-weight: bold; text-align: center"
		Me.Label5.Text = "Monthly Family Fee is due on the 1st day of each month.  Payment Plan is due on th" &
	"e 15th day of each month. "
		Me.Label5.Top = 0.104!
		Me.Label5.Width = 7.417!
		'
		'TextBox6
		'
		Me.TextBox6.CanShrink = True
		Me.TextBox6.DataField = "Comments"
		Me.TextBox6.Height = 0.1666667!
		Me.TextBox6.Left = 0.0!
		Me.TextBox6.Name = "TextBox6"
		Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
	": 1"
		Me.TextBox6.Tag = ""
		Me.TextBox6.Text = "Comments"
		Me.TextBox6.Top = 0.364!
		Me.TextBox6.Width = 7.417!
		'
		'PaymentPlanHeader
		'
		Me.PaymentPlanHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label11, Me.Label8, Me.Label7, Me.Line1, Me.Label10})
		Me.PaymentPlanHeader.DataField = "PaymentPlan"
		Me.PaymentPlanHeader.Height = 0.7818331!
		Me.PaymentPlanHeader.Name = "PaymentPlanHeader"
		'
		'Label10
		'
		Me.Label10.DataField = "PaymentPlanHeader"
		Me.Label10.Height = 0.2709167!
		Me.Label10.HyperLink = Nothing
		Me.Label10.Left = 0.0!
		Me.Label10.Name = "Label10"
		Me.Label10.Style = "font-family: Times New Roman; font-size: 16pt; font-weight: bold; text-align: left" &
	""
		Me.Label10.Text = "PaymentPlanHeader"
		Me.Label10.Top = 0.146!
		Me.Label10.Width = 5.709002!
		'
		'PaymentPlanFooter
		'
		Me.PaymentPlanFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox11, Me.txtPaymentPlanDate_Footer, Me.lblPPDueDate, Me.TextBox4, Me.txtPaymentPlan})
		Me.PaymentPlanFooter.Height = 0.7708336!
		Me.PaymentPlanFooter.Name = "PaymentPlanFooter"
		Me.PaymentPlanFooter.Visible = False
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
		Me.TextBox11.Top = 0.177!
		Me.TextBox11.Width = 7.5!
		'
		'txtPaymentPlanDate_Footer
		'
		Me.txtPaymentPlanDate_Footer.DataField = "PaymentPlanDate"
		Me.txtPaymentPlanDate_Footer.Height = 0.1979167!
		Me.txtPaymentPlanDate_Footer.Left = 2.5!
		Me.txtPaymentPlanDate_Footer.Name = "txtPaymentPlanDate_Footer"
		Me.txtPaymentPlanDate_Footer.OutputFormat = ""
		Me.txtPaymentPlanDate_Footer.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
	" bold; text-align: left"
		Me.txtPaymentPlanDate_Footer.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.txtPaymentPlanDate_Footer.Tag = ""
		Me.txtPaymentPlanDate_Footer.Text = "PaymentPlanDate"
		Me.txtPaymentPlanDate_Footer.Top = 0.177!
		Me.txtPaymentPlanDate_Footer.Visible = False
		Me.txtPaymentPlanDate_Footer.Width = 0.5416667!
		'
		'TextBox4
		'
		Me.TextBox4.DataField = "PaymentPlanRemainingBalance"
		Me.TextBox4.Height = 0.2083333!
		Me.TextBox4.Left = 6.531667!
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.OutputFormat = "$#,##0.00;($#,##0.00)"
		Me.TextBox4.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
	"0pt; font-weight: normal; text-align: right; ddo-char-set: 0"
		Me.TextBox4.Tag = ""
		Me.TextBox4.Text = "PaymentPlanRemainingBalance"
		Me.TextBox4.Top = 0.4472502!
		Me.TextBox4.Width = 0.8849998!
		'
		'txtPaymentPlan
		'
		Me.txtPaymentPlan.DataField = "PaymentPlan"
		Me.txtPaymentPlan.DistinctField = ""
		Me.txtPaymentPlan.Height = 0.1979167!
		Me.txtPaymentPlan.Left = 3.406!
		Me.txtPaymentPlan.Name = "txtPaymentPlan"
		Me.txtPaymentPlan.OutputFormat = ""
		Me.txtPaymentPlan.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-weight:" &
	" bold; text-align: left"
		Me.txtPaymentPlan.SummaryGroup = ""
		Me.txtPaymentPlan.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.txtPaymentPlan.Tag = ""
		Me.txtPaymentPlan.Text = "PaymentPlan"
		Me.txtPaymentPlan.Top = 0.177!
		Me.txtPaymentPlan.Visible = False
		Me.txtPaymentPlan.Width = 0.5416667!
		'
		'SubTotalHeader
		'
		Me.SubTotalHeader.DataField = ""
		Me.SubTotalHeader.Height = 0.0!
		Me.SubTotalHeader.Name = "SubTotalHeader"
		Me.SubTotalHeader.Tag = ""
		'
		'SubTotalFooter
		'
		Me.SubTotalFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFinalTotalDue, Me.lblAmountDue, Me.txtFinalPriorCharges, Me.Label154, Me.txtPayments, Me.Label59, Me.TextBox7, Me.TextBox8})
		Me.SubTotalFooter.Height = 0.8953333!
		Me.SubTotalFooter.Name = "SubTotalFooter"
		'
		'TextBox7
		'
		Me.TextBox7.DataField = "FeeDueDate"
		Me.TextBox7.Height = 0.208!
		Me.TextBox7.Left = 5.907!
		Me.TextBox7.Name = "TextBox7"
		Me.TextBox7.OutputFormat = "M/d/yyyy"
		Me.TextBox7.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
	" normal; text-align: right"
		Me.TextBox7.Tag = ""
		Me.TextBox7.Text = "FeeDueDate"
		Me.TextBox7.Top = 0.177!
		Me.TextBox7.Width = 0.625!
		'
		'TextBox8
		'
		Me.TextBox8.DataField = "PaymentPlanDueDate"
		Me.TextBox8.Height = 0.2079167!
		Me.TextBox8.Left = 5.907!
		Me.TextBox8.Name = "TextBox8"
		Me.TextBox8.OutputFormat = "M/d/yyyy"
		Me.TextBox8.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
	" normal; text-align: right"
		Me.TextBox8.Tag = ""
		Me.TextBox8.Text = "PaymentPlanDueDate"
		Me.TextBox8.Top = 0.385!
		Me.TextBox8.Width = 0.625!
		'
		'FamilyFeeStatementReport_ZenvoTra
		'
		OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReports2000.mdb"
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
		Me.Sections.Add(Me.SubTotalHeader)
		Me.Sections.Add(Me.PaymentPlanHeader)
		Me.Sections.Add(Me.Detail1)
		Me.Sections.Add(Me.PaymentPlanFooter)
		Me.Sections.Add(Me.SubTotalFooter)
		Me.Sections.Add(Me.FamilyIDFooter)
		Me.Sections.Add(Me.PageFooter)
		Dim StyleRule1 As DDCssLib.StyleSheetRule = New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: " &
        "normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal")
		Me.StyleSheet.Add(StyleRule1)
		Dim StyleRule2 As DDCssLib.StyleSheetRule = New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal")
		Me.StyleSheet.Add(StyleRule2)
		Dim StyleRule3 As DDCssLib.StyleSheetRule = New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: " &
        "italic", "Heading2", "Normal")
		Me.StyleSheet.Add(StyleRule3)
		Dim StyleRule4 As DDCssLib.StyleSheetRule = New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal")
		Me.StyleSheet.Add(StyleRule4)
		CType(Me.lblHeader, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtStatementPeriod, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAgencyCityStZip, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtInvoiceDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtBalance, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblEnclosed, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAgencyNameF, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAgencyAddressF, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAgencyCityF, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFamilyIdF, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblPPDueDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFinalTotalDue, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblAmountDue, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFinalPriorCharges, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label154, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFamilyNameRemit, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFamilyAddressRemit, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.FamilyCityStateZipRemit, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPayments, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFamilynameF, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFamilyAddressF, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFamilyCityF, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPaymentPlanDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPaymentPlanDate_PageFooter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPaymentPlanDate_Footer, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPaymentPlan, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	Friend WithEvents txtInvoiceDate As TextBox
	Friend WithEvents txtDescription As TextBox
	Friend WithEvents txtBalance As TextBox
	Friend WithEvents lblHeader As Label
	Friend WithEvents txtStartDate As TextBox
	Friend WithEvents Label6 As Label
	Friend WithEvents txtStatementPeriod As TextBox
	Friend WithEvents txtAgencyName As TextBox
	Friend WithEvents txtAgencyAddress As TextBox
	Friend WithEvents txtAgencyCityStZip As TextBox
	Friend WithEvents txtAgencyPhone As TextBox
	Friend WithEvents lblEnclosed As Label
	Friend WithEvents Line67 As Line
	Friend WithEvents Line129 As Line
	Friend WithEvents txtAgencyNameF As TextBox
	Friend WithEvents txtAgencyAddressF As TextBox
	Friend WithEvents txtAgencyCityF As TextBox
	Friend WithEvents txtFamilyIdF As TextBox
	Friend WithEvents Label137 As Label
	Friend WithEvents lblPPDueDate As Label
	Friend WithEvents txtFinalTotalDue As TextBox
	Friend WithEvents lblAmountDue As Label
	Friend WithEvents txtFinalPriorCharges As TextBox
	Friend WithEvents Label154 As Label
	Friend WithEvents txtFamilyNameRemit As TextBox
	Friend WithEvents txtFamilyAddressRemit As TextBox
	Friend WithEvents FamilyCityStateZipRemit As TextBox
	Friend WithEvents txtPayments As TextBox
	Friend WithEvents Label59 As Label
	''' <summary>
	''' Groups break whenever FamilyID changes, so the rows must arrive sorted by FamilyID to get
	''' one statement per family.
	''' </summary>
	Private WithEvents FamilyIDHeader As GroupHeader
	''' <summary>
	''' The footer holds the payment stub. It prints at the page bottom, stays on one page, and
	''' forces a new page per family.
	''' </summary>
	Private WithEvents FamilyIDFooter As GroupFooter
	Private WithEvents PaymentPlanHeader As GroupHeader
	''' <summary>
	''' Hidden in the designer; PaymentPlanFooter_Format sets its visibility again each time the
	''' footer is formatted.
	''' </summary>
	Private WithEvents PaymentPlanFooter As GroupFooter
	Private WithEvents txtFamilynameF As TextBox
	Private WithEvents txtFamilyAddressF As TextBox
	Private WithEvents txtFamilyCityF As TextBox
	Private WithEvents Label11 As Label
	Private WithEvents Label8 As Label
	Private WithEvents Label7 As Label
	Private WithEvents TextBox5 As TextBox
	Private WithEvents Label2 As Label
	Private WithEvents Line1 As Line
	Private WithEvents TextBox11 As TextBox
	Private WithEvents txtPaymentPlanDate_Footer As TextBox
	Private WithEvents ReportInfo1 As ReportInfo
	Private WithEvents txtPaymentPlanDate_PageFooter As TextBox
	Private WithEvents txtPaymentPlanDate As TextBox
	Private WithEvents TextBox1 As TextBox
	Private WithEvents Label1 As Label
	Private WithEvents TextBox2 As TextBox
	Private WithEvents Label13 As Label
	Private WithEvents TextBox3 As TextBox
	Private WithEvents Label14 As Label
	Private WithEvents Label15 As Label
	Private WithEvents Label3 As Label
	Private WithEvents Label4 As Label
	''' <summary>
	''' Shows PaymentPlanRemainingBalance in the payment-plan footer, so it prints only when that
	''' footer is visible.
	''' </summary>
	Friend WithEvents TextBox4 As TextBox
	Private WithEvents SubTotalHeader As GroupHeader
	Private WithEvents SubTotalFooter As GroupFooter
	Private WithEvents Label5 As Label
	Private WithEvents Label10 As Label
	''' <summary>
	''' Hidden, and bound to PaymentPlan with a group running summary; its value is read only to
	''' hide the footer when the plan amount is zero.
	''' </summary>
	Private WithEvents txtPaymentPlan As TextBox
	Friend WithEvents TextBox6 As TextBox
	''' <summary>
	''' TextBox7 and TextBox8 show FeeDueDate and PaymentPlanDueDate as M/d/yyyy beside the totals
	''' in SubTotalFooter.
	''' </summary>
	Friend WithEvents TextBox7 As TextBox
	Friend WithEvents TextBox8 As TextBox
#End Region

	''' <summary>
	''' These fields are not columns of the query. Adding them here is what lets FetchData assign
	''' their values on each record.
	''' </summary>
	Private Sub FamilyFeeStatementReport_ZenvoTra_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
		Me.Fields.Add("StatementPeriod")
		Me.Fields.Add("FamilyCityStateZip")
		Me.Fields.Add("BalanceDueDate")
	End Sub

	Private Sub FamilyFeeStatementReport_ZenvoTra_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
		' NOTE: eArgs.EOF is true when the final record has already been processed.  Thus, the last pass through this routine will have eArgs.EOF set to true.
		Me.Fields("AgencyPhone").Value = Utilities.FixPhoneFormat(Me.Fields("AgencyPhone").Value)

		' Declared as Object because each holds either the raw field value or a formatted date
		' string.
		Dim dtStart, dtEnd As Object

		dtStart = Me.Fields("StatementStart").Value
		dtEnd = Me.Fields("StatementStop").Value

		' A missing start date gives an empty string. Any other value must be text that Date.Parse
		' accepts under the current culture, or the fetch throws.
		dtStart = If(dtStart Is Nothing Or dtStart Is DBNull.Value, "", Date.Parse(CStr(dtStart)).ToShortDateString)
		dtEnd = If(dtEnd Is Nothing Or dtEnd Is DBNull.Value, "", Date.Parse(CStr(dtEnd)).ToShortDateString)

		' Only the start date reaches StatementPeriod, which txtStatementPeriod in the page header
		' binds through its DataField.
		Me.Fields("StatementPeriod").Value = "Invoice Date " & dtStart
		' The result is bound by both txtFamilyCityF in the group header and
		' FamilyCityStateZipRemit on the stub.
		Me.Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Fields("FamilyCity").Value, Fields("FamilyState").Value, Fields("FamilyZip").Value, False)

		' The caller must supply a "_DueDate" parameter for every run.
		Me.Fields("BalanceDueDate").Value = Me.Parameters("_DueDate").Value

	End Sub

	Private Sub PaymentPlanFooter_Format(sender As Object, e As EventArgs) Handles PaymentPlanFooter.Format
		Dim oPaymentPlanDate As Object
		Dim bolIsVisible As Boolean = False

		' txtPaymentPlanDate_Footer is hidden and bound to PaymentPlanDate; it is read here only
		' to decide visibility, and no date leaves the footer hidden.
		oPaymentPlanDate = Utilities.DefaultIfEmpty(txtPaymentPlanDate_Footer.Value, "")
		' The value is compared as text, so a date that formats to a non-empty string counts as
		' present.
		If oPaymentPlanDate.ToString <> "" Then
			bolIsVisible = True
		Else
			bolIsVisible = False
		End If

		' A zero plan amount hides the footer even when a plan date is present, so both checks
		' must pass for it to print.
		If txtPaymentPlan.Value = 0 Then bolIsVisible = False
		' Visibility is computed from scratch for each group, so a footer hidden for one plan does
		' not stay hidden for the next. For example, with a plan date and PaymentPlan 150 the
		' footer prints; with the same date and PaymentPlan 0 it is hidden.
		PaymentPlanFooter.Visible = bolIsVisible
	End Sub

	Private Sub FamilyFeeStatementReport_ZenvoTra_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
		Dim p As Object

		'get parameters supplied and add to internal collection
		For Each p In Me.Parameters
			' Only keys starting with "_" are copied, and an empty value is stored as DBNull.
			If Left(p.Key, 1) = "_" Then
				' For example, a parameter "_DueDate" becomes a SqlParameter named "_DueDate",
				' with its value converted by FixDataType using the parameter's declared type.
				addParams.Add(New SqlClient.SqlParameter(CStr(p.Key), Utilities.DefaultIfEmpty(Utilities.FixDataType(p.Value, p.Type), DBNull.Value)))
			End If
		Next
	End Sub

	''' <summary>
	''' Runs for every page, and the "ReportHeader" parameter must exist. A value of "1" or any
	''' value other than "2" leaves the statement title.
	''' </summary>
	Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format
		' A ReportHeader value of "2" prints the receipt title; any other value keeps the
		' statement title.
		If Parameters("ReportHeader").Value = "2" Then
			lblHeader.Text = "Family Fee Receipt"
		Else
			lblHeader.Text = "Family Fee Statement"
		End If
	End Sub
End Class
