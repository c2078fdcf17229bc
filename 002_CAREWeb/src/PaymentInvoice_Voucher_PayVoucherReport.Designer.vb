Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Drawing
Imports System.Globalization


<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentInvoice_Voucher_PayVoucherReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PaymentInvoice_Voucher_PayVoucherReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtReportTitle = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtLine = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFundAcctGrp = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtResource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProjectYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGoal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDept = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSite = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtObject = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFunction = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtVoucherMonthYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPayeeName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderTypeAndID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtAmountTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.VoucherMonthYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.VoucherMonthYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtReportTitleSummary = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFundAcctGrp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtResource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProjectYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGoal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFunction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherMonthYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayeeName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderTypeAndID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAmountTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportTitleSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAgencyName, Me.txtReportTitle})
        Me.PageHeader.Height = 1.072917!
        Me.PageHeader.Name = "PageHeader"
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.26!
        Me.txtAgencyName.Left = 0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "font-size: 14.25pt; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.00908336!
        Me.txtAgencyName.Width = 7.5!
        '
        'txtReportTitle
        '
        Me.txtReportTitle.DataField = "ReportTitle"
        Me.txtReportTitle.Height = 0.284!
        Me.txtReportTitle.Left = 0!
        Me.txtReportTitle.Name = "txtReportTitle"
        Me.txtReportTitle.Style = "font-size: 15.75pt; font-weight: bold; text-align: center"
        Me.txtReportTitle.Text = "ReportTitle"
        Me.txtReportTitle.Top = 0.4360834!
        Me.txtReportTitle.Width = 7.5!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtLine, Me.txtFundAcctGrp, Me.txtResource, Me.txtProjectYear, Me.txtGoal, Me.txtDept, Me.txtSite, Me.txtObject, Me.txtFunction, Me.txtAmount})
        Me.Detail.Height = 0.4479166!
        Me.Detail.Name = "Detail"
        '
        'txtLine
        '
        Me.txtLine.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLine.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLine.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLine.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLine.DataField = "Line"
        Me.txtLine.Height = 0.385!
        Me.txtLine.Left = 0!
        Me.txtLine.Name = "txtLine"
        Me.txtLine.Style = "font-size: 12pt; font-style: italic; font-weight: bold; text-align: center; ver" &
    "tical-align: middle"
        Me.txtLine.Text = "Line"
        Me.txtLine.Top = 0!
        Me.txtLine.Width = 0.5!
        '
        'txtFundAcctGrp
        '
        Me.txtFundAcctGrp.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFundAcctGrp.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFundAcctGrp.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFundAcctGrp.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFundAcctGrp.Height = 0.385!
        Me.txtFundAcctGrp.Left = 0.5!
        Me.txtFundAcctGrp.Name = "txtFundAcctGrp"
        Me.txtFundAcctGrp.Style = "font-size: 12pt; font-style: italic; font-weight: bold; text-align: center; ver" &
    "tical-align: middle"
        Me.txtFundAcctGrp.Text = "120"
        Me.txtFundAcctGrp.Top = 0!
        Me.txtFundAcctGrp.Width = 0.729!
        '
        'txtResource
        '
        Me.txtResource.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtResource.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtResource.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtResource.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtResource.DataField = "Resource"
        Me.txtResource.Height = 0.385!
        Me.txtResource.Left = 1.229!
        Me.txtResource.Name = "txtResource"
        Me.txtResource.Style = "font-size: 12pt; font-style: italic; font-weight: bold; text-align: center; ver" &
    "tical-align: middle"
        Me.txtResource.Text = "Resource"
        Me.txtResource.Top = 0!
        Me.txtResource.Width = 0.823!
        '
        'txtProjectYear
        '
        Me.txtProjectYear.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProjectYear.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProjectYear.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProjectYear.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProjectYear.Height = 0.385!
        Me.txtProjectYear.Left = 2.052!
        Me.txtProjectYear.Name = "txtProjectYear"
        Me.txtProjectYear.Style = "font-size: 12pt; font-style: italic; font-weight: bold; text-align: center; ver" &
    "tical-align: middle"
        Me.txtProjectYear.Text = "0"
        Me.txtProjectYear.Top = 0!
        Me.txtProjectYear.Width = 0.6349999!
        '
        'txtGoal
        '
        Me.txtGoal.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGoal.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGoal.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGoal.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtGoal.Height = 0.385!
        Me.txtGoal.Left = 2.687!
        Me.txtGoal.Name = "txtGoal"
        Me.txtGoal.Style = "font-size: 12pt; font-style: italic; font-weight: bold; text-align: center; ver" &
    "tical-align: middle"
        Me.txtGoal.Text = "8500"
        Me.txtGoal.Top = 0!
        Me.txtGoal.Width = 0.636!
        '
        'txtDept
        '
        Me.txtDept.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDept.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDept.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDept.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDept.Height = 0.385!
        Me.txtDept.Left = 5.231001!
        Me.txtDept.Name = "txtDept"
        Me.txtDept.Style = "font-size: 12pt; font-style: italic; font-weight: bold; text-align: center; ver" &
    "tical-align: middle"
        Me.txtDept.Text = "9200"
        Me.txtDept.Top = 0!
        Me.txtDept.Width = 0.636!
        '
        'txtSite
        '
        Me.txtSite.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSite.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSite.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSite.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSite.Height = 0.385!
        Me.txtSite.Left = 4.595!
        Me.txtSite.Name = "txtSite"
        Me.txtSite.Style = "font-size: 12pt; font-style: italic; font-weight: bold; text-align: center; ver" &
    "tical-align: middle"
        Me.txtSite.Text = "37"
        Me.txtSite.Top = 0!
        Me.txtSite.Width = 0.636!
        '
        'txtObject
        '
        Me.txtObject.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtObject.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtObject.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtObject.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtObject.Height = 0.385!
        Me.txtObject.Left = 3.959!
        Me.txtObject.Name = "txtObject"
        Me.txtObject.Style = "font-size: 12pt; font-style: italic; font-weight: bold; text-align: center; ver" &
    "tical-align: middle"
        Me.txtObject.Text = "5800"
        Me.txtObject.Top = 0!
        Me.txtObject.Width = 0.636!
        '
        'txtFunction
        '
        Me.txtFunction.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFunction.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFunction.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFunction.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFunction.Height = 0.385!
        Me.txtFunction.Left = 3.323!
        Me.txtFunction.Name = "txtFunction"
        Me.txtFunction.Style = "font-size: 12pt; font-style: italic; font-weight: bold; text-align: center; ver" &
    "tical-align: middle"
        Me.txtFunction.Text = "5000"
        Me.txtFunction.Top = 0!
        Me.txtFunction.Width = 0.636!
        '
        'txtAmount
        '
        Me.txtAmount.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmount.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmount.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmount.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmount.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtAmount.DataField = "Amount"
        Me.txtAmount.Height = 0.385!
        Me.txtAmount.Left = 5.867!
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.OutputFormat = resources.GetString("txtAmount.OutputFormat")
        Me.txtAmount.Style = "font-size: 12pt; font-style: normal; font-weight: bold; text-align: right; verti" &
    "cal-align: middle"
        Me.txtAmount.Text = "Amount"
        Me.txtAmount.Top = 0!
        Me.txtAmount.Width = 1.571!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtVoucherMonthYear, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Line1, Me.Line2, Me.Line3, Me.txtProviderAPID, Me.txtProviderName, Me.txtPayeeName, Me.txtProviderTypeAndID})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 2.053!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'txtVoucherMonthYear
        '
        Me.txtVoucherMonthYear.DataField = "VoucherMonthYear"
        Me.txtVoucherMonthYear.Height = 0.1979167!
        Me.txtVoucherMonthYear.Left = 1.167!
        Me.txtVoucherMonthYear.Name = "txtVoucherMonthYear"
        Me.txtVoucherMonthYear.Style = "font-size: 12pt; font-weight: bold"
        Me.txtVoucherMonthYear.Text = "VoucherMonthYear"
        Me.txtVoucherMonthYear.Top = 0.323!
        Me.txtVoucherMonthYear.Width = 1.906!
        '
        'Label1
        '
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 12pt; font-weight: bold"
        Me.Label1.Text = "DISTRICT:"
        Me.Label1.Top = 0!
        Me.Label1.Width = 1.0!
        '
        'Label2
        '
        Me.Label2.Height = 0.2!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 12pt; font-weight: bold"
        Me.Label2.Text = "NAME:"
        Me.Label2.Top = 1.229!
        Me.Label2.Width = 1.0!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 12pt; font-weight: bold"
        Me.Label3.Text = "PROVIDER:"
        Me.Label3.Top = 0.967!
        Me.Label3.Width = 1.0!
        '
        'Label4
        '
        Me.Label4.Height = 0.2!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 12pt; font-weight: bold"
        Me.Label4.Text = "VENDOR:"
        Me.Label4.Top = 0.704!
        Me.Label4.Width = 1.0!
        '
        'Label5
        '
        Me.Label5.Height = 0.2!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 12pt; font-weight: bold"
        Me.Label5.Text = "INVOICE #:"
        Me.Label5.Top = 0.323!
        Me.Label5.Width = 1.0!
        '
        'Label6
        '
        Me.Label6.Height = 0.3229167!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 8.25pt; text-align: center; text-justify: auto; vertical-align: botto" &
    "m"
        Me.Label6.Text = "LINE"
        Me.Label6.Top = 1.678!
        Me.Label6.Width = 0.5!
        '
        'Label7
        '
        Me.Label7.Height = 0.3229167!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.5!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 8.25pt; text-align: center; text-justify: auto; vertical-align: botto" &
    "m"
        Me.Label7.Text = "FUND ACCT GRP"
        Me.Label7.Top = 1.678!
        Me.Label7.Width = 0.729!
        '
        'Label8
        '
        Me.Label8.Height = 0.323!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.229!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 8.25pt; text-align: center; text-justify: auto; vertical-align: botto" &
    "m"
        Me.Label8.Text = "RESOURCE"
        Me.Label8.Top = 1.678!
        Me.Label8.Width = 0.823!
        '
        'Label9
        '
        Me.Label9.Height = 0.3229167!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.052!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 8.25pt; text-align: center; text-justify: auto; vertical-align: botto" &
    "m"
        Me.Label9.Text = "PROJECT YEAR"
        Me.Label9.Top = 1.678!
        Me.Label9.Width = 0.635!
        '
        'Label10
        '
        Me.Label10.Height = 0.323!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 2.687!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 8.25pt; text-align: center; text-justify: auto; vertical-align: botto" &
    "m"
        Me.Label10.Text = "GOAL"
        Me.Label10.Top = 1.678!
        Me.Label10.Width = 0.6360002!
        '
        'Label11
        '
        Me.Label11.Height = 0.323!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 3.323!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 8.25pt; text-align: center; text-justify: auto; vertical-align: botto" &
    "m"
        Me.Label11.Text = "FUNCTION"
        Me.Label11.Top = 1.678!
        Me.Label11.Width = 0.6360002!
        '
        'Label12
        '
        Me.Label12.Height = 0.323!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.959!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 8.25pt; text-align: center; text-justify: auto; vertical-align: botto" &
    "m"
        Me.Label12.Text = "OBJECT"
        Me.Label12.Top = 1.678!
        Me.Label12.Width = 0.6360002!
        '
        'Label13
        '
        Me.Label13.Height = 0.323!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 4.594999!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 8.25pt; text-align: center; text-justify: auto; vertical-align: botto" &
    "m"
        Me.Label13.Text = "SITE"
        Me.Label13.Top = 1.678!
        Me.Label13.Width = 0.6360002!
        '
        'Label14
        '
        Me.Label14.Height = 0.323!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 5.231001!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 8.25pt; text-align: center; text-justify: auto; vertical-align: botto" &
    "m"
        Me.Label14.Text = "DEPT"
        Me.Label14.Top = 1.678!
        Me.Label14.Width = 0.636!
        '
        'Label15
        '
        Me.Label15.Height = 0.323!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 5.867!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 8.25pt; text-align: right; text-justify: auto; vertical-align: bottom" &
    ""
        Me.Label15.Text = "AMOUNT"
        Me.Label15.Top = 1.678!
        Me.Label15.Width = 1.571!
        '
        'Label16
        '
        Me.Label16.Height = 0.2!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 1.167!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 12pt; font-weight: bold"
        Me.Label16.Text = "60"
        Me.Label16.Top = 0!
        Me.Label16.Width = 1.0!
        '
        'Label17
        '
        Me.Label17.Height = 0.2!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 3.959!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-size: 12pt; font-weight: bold"
        Me.Label17.Text = "PAY VOUCHER #:"
        Me.Label17.Top = 0!
        Me.Label17.Width = 1.532!
        '
        'Label18
        '
        Me.Label18.Height = 0.2!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 3.959!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-size: 12pt; font-weight: bold"
        Me.Label18.Text = "WARRANT #:"
        Me.Label18.Top = 0.323!
        Me.Label18.Width = 1.532!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 5.53125!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.1979167!
        Me.Line1.Width = 1.90625!
        Me.Line1.X1 = 5.53125!
        Me.Line1.X2 = 7.4375!
        Me.Line1.Y1 = 0.1979167!
        Me.Line1.Y2 = 0.1979167!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 5.531!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.523!
        Me.Line2.Width = 1.90625!
        Me.Line2.X1 = 5.531!
        Me.Line2.X2 = 7.43725!
        Me.Line2.Y1 = 0.523!
        Me.Line2.Y2 = 0.523!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 1.167!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.523!
        Me.Line3.Width = 1.90625!
        Me.Line3.X1 = 1.167!
        Me.Line3.X2 = 3.07325!
        Me.Line3.Y1 = 0.523!
        Me.Line3.Y2 = 0.523!
        '
        'txtProviderAPID
        '
        Me.txtProviderAPID.DataField = "ProviderAPID"
        Me.txtProviderAPID.Height = 0.1979167!
        Me.txtProviderAPID.Left = 1.167!
        Me.txtProviderAPID.Name = "txtProviderAPID"
        Me.txtProviderAPID.Style = "font-size: 12pt; font-weight: bold"
        Me.txtProviderAPID.Text = "ProviderAPID"
        Me.txtProviderAPID.Top = 0.706!
        Me.txtProviderAPID.Width = 1.906!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1979167!
        Me.txtProviderName.Left = 1.167!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "font-size: 12pt; font-weight: bold"
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.969!
        Me.txtProviderName.Width = 6.27!
        '
        'txtPayeeName
        '
        Me.txtPayeeName.DataField = "PayeeName"
        Me.txtPayeeName.Height = 0.1979167!
        Me.txtPayeeName.Left = 1.167!
        Me.txtPayeeName.Name = "txtPayeeName"
        Me.txtPayeeName.Style = "font-size: 12pt; font-weight: bold"
        Me.txtPayeeName.Text = "PayeeName"
        Me.txtPayeeName.Top = 1.231!
        Me.txtPayeeName.Width = 6.27!
        '
        'txtProviderTypeAndID
        '
        Me.txtProviderTypeAndID.DataField = "ProviderTypeAndID"
        Me.txtProviderTypeAndID.Height = 0.1979167!
        Me.txtProviderTypeAndID.Left = 3.073!
        Me.txtProviderTypeAndID.Name = "txtProviderTypeAndID"
        Me.txtProviderTypeAndID.Style = "font-size: 12pt; font-weight: bold"
        Me.txtProviderTypeAndID.Text = "ProviderTypeAndID"
        Me.txtProviderTypeAndID.Top = 0.704!
        Me.txtProviderTypeAndID.Width = 1.958!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAmountTotal})
        Me.ProviderIDFooter.Height = 0.4933333!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.ProviderIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'txtAmountTotal
        '
        Me.txtAmountTotal.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountTotal.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountTotal.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountTotal.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtAmountTotal.DataField = "Amount"
        Me.txtAmountTotal.Height = 0.385!
        Me.txtAmountTotal.Left = 5.866!
        Me.txtAmountTotal.Name = "txtAmountTotal"
        Me.txtAmountTotal.OutputFormat = resources.GetString("txtAmountTotal.OutputFormat")
        Me.txtAmountTotal.Style = "font-size: 12pt; font-style: normal; font-weight: bold; text-align: right; verti" &
    "cal-align: middle"
        Me.txtAmountTotal.SummaryGroup = "ProviderIDHeader"
        Me.txtAmountTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtAmountTotal.Text = "Amount"
        Me.txtAmountTotal.Top = 0!
        Me.txtAmountTotal.Width = 1.571!
        '
        'VoucherMonthYearHeader
        '
        Me.VoucherMonthYearHeader.DataField = "VoucherMonthYear"
        Me.VoucherMonthYearHeader.Height = 0.0!
        Me.VoucherMonthYearHeader.Name = "VoucherMonthYearHeader"
        '
        'VoucherMonthYearFooter
        '
        Me.VoucherMonthYearFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox9, Me.Label19, Me.TextBox1, Me.Label20, Me.TextBox2, Me.Label21, Me.TextBox3, Me.Label22, Me.txtReportTitleSummary})
        Me.VoucherMonthYearFooter.Height = 2.0!
        Me.VoucherMonthYearFooter.Name = "VoucherMonthYearFooter"
        Me.VoucherMonthYearFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "VoucherMonthYear"
        Me.TextBox9.Height = 0.263!
        Me.TextBox9.Left = 1.823!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-size: 12pt; font-weight: bold"
        Me.TextBox9.Text = "VoucherMonthYear"
        Me.TextBox9.Top = 0.767!
        Me.TextBox9.Width = 1.397!
        '
        'Label19
        '
        Me.Label19.Height = 0.263!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.116!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 12pt; font-weight: bold"
        Me.Label19.Text = "Month of Payment:"
        Me.Label19.Top = 0.767!
        Me.Label19.Width = 1.707!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProviderCount"
        Me.TextBox1.Height = 0.263!
        Me.TextBox1.Left = 5.991!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-size: 12pt; font-weight: bold"
        Me.TextBox1.Text = "TotalProviderCount"
        Me.TextBox1.Top = 0.784!
        Me.TextBox1.Width = 1.304!
        '
        'Label20
        '
        Me.Label20.Height = 0.263!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 4.108!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 12pt; font-weight: bold"
        Me.Label20.Text = "Number of Providers:"
        Me.Label20.Top = 0.784!
        Me.Label20.Width = 1.815!
        '
        'TextBox2
        '
        Me.TextBox2.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox2.DataField = "Amount"
        Me.TextBox2.Height = 0.263!
        Me.TextBox2.Left = 5.991!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "font-size: 12pt; font-weight: bold"
        Me.TextBox2.SummaryGroup = "VoucherMonthYearHeader"
        Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox2.Text = "TotalProviderAmount"
        Me.TextBox2.Top = 1.212!
        Me.TextBox2.Width = 1.304!
        '
        'Label21
        '
        Me.Label21.Height = 0.263!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 4.108!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-size: 12pt; font-weight: bold"
        Me.Label21.Text = "Provider Total:"
        Me.Label21.Top = 1.212!
        Me.Label21.Width = 1.802!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "PaymentMethod"
        Me.TextBox3.Height = 0.263!
        Me.TextBox3.Left = 1.823!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-size: 12pt; font-weight: bold"
        Me.TextBox3.Text = "PaymentMethod"
        Me.TextBox3.Top = 1.212!
        Me.TextBox3.Width = 1.397001!
        '
        'Label22
        '
        Me.Label22.Height = 0.263!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.116!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-size: 12pt; font-weight: bold"
        Me.Label22.Text = "Payment Method:"
        Me.Label22.Top = 1.212!
        Me.Label22.Width = 1.707!
        '
        'txtReportTitleSummary
        '
        Me.txtReportTitleSummary.Height = 0.284!
        Me.txtReportTitleSummary.Left = 0!
        Me.txtReportTitleSummary.Name = "txtReportTitleSummary"
        Me.txtReportTitleSummary.Style = "font-size: 15.75pt; font-weight: bold; text-align: center"
        Me.txtReportTitleSummary.Text = "ReportTitle"
        Me.txtReportTitleSummary.Top = 0!
        Me.txtReportTitleSummary.Width = 7.357!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0.0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'PaymentInvoice_Voucher_PayVoucherReport
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.483333!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.VoucherMonthYearHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.VoucherMonthYearFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReportTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFundAcctGrp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtResource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjectYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGoal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFunction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherMonthYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayeeName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderTypeAndID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmountTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReportTitleSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents txtLine As SectionReportModel.TextBox
    Private WithEvents txtFundAcctGrp As SectionReportModel.TextBox
    Private WithEvents txtResource As SectionReportModel.TextBox
    Private WithEvents txtProjectYear As SectionReportModel.TextBox
    Private WithEvents txtGoal As SectionReportModel.TextBox
    Private WithEvents txtDept As SectionReportModel.TextBox
    Private WithEvents txtSite As SectionReportModel.TextBox
    Private WithEvents txtObject As SectionReportModel.TextBox
    Private WithEvents txtFunction As SectionReportModel.TextBox
    Private WithEvents txtAmount As SectionReportModel.TextBox
    Private WithEvents txtAgencyName As SectionReportModel.TextBox
    Private WithEvents txtReportTitle As SectionReportModel.TextBox
    Private WithEvents ProviderIDHeader As SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As SectionReportModel.GroupFooter
    Private WithEvents VoucherMonthYearHeader As SectionReportModel.GroupHeader
    Private WithEvents txtVoucherMonthYear As SectionReportModel.TextBox
    Private WithEvents Label1 As SectionReportModel.Label
    Private WithEvents Label2 As SectionReportModel.Label
    Private WithEvents Label3 As SectionReportModel.Label
    Private WithEvents Label4 As SectionReportModel.Label
    Private WithEvents Label5 As SectionReportModel.Label
    Private WithEvents Label6 As SectionReportModel.Label
    Private WithEvents Label7 As SectionReportModel.Label
    Private WithEvents Label8 As SectionReportModel.Label
    Private WithEvents Label9 As SectionReportModel.Label
    Private WithEvents Label10 As SectionReportModel.Label
    Private WithEvents Label11 As SectionReportModel.Label
    Private WithEvents Label12 As SectionReportModel.Label
    Private WithEvents Label13 As SectionReportModel.Label
    Private WithEvents Label14 As SectionReportModel.Label
    Private WithEvents Label15 As SectionReportModel.Label
    Private WithEvents Label16 As SectionReportModel.Label
    Private WithEvents Label17 As SectionReportModel.Label
    Private WithEvents Label18 As SectionReportModel.Label
    Private WithEvents Line1 As SectionReportModel.Line
    Private WithEvents Line2 As SectionReportModel.Line
    Private WithEvents Line3 As SectionReportModel.Line
    Private WithEvents txtProviderAPID As SectionReportModel.TextBox
    Private WithEvents txtProviderName As SectionReportModel.TextBox
    Private WithEvents txtPayeeName As SectionReportModel.TextBox
    Private WithEvents txtProviderTypeAndID As SectionReportModel.TextBox
    Private WithEvents VoucherMonthYearFooter As SectionReportModel.GroupFooter
    Private WithEvents txtAmountTotal As SectionReportModel.TextBox
    Private WithEvents ReportHeader1 As SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As SectionReportModel.ReportFooter
    Private WithEvents TextBox9 As SectionReportModel.TextBox
    Private WithEvents Label19 As SectionReportModel.Label
    Private WithEvents TextBox1 As SectionReportModel.TextBox
    Private WithEvents Label20 As SectionReportModel.Label
    Private WithEvents TextBox2 As SectionReportModel.TextBox
    Private WithEvents Label21 As SectionReportModel.Label
    Private WithEvents TextBox3 As SectionReportModel.TextBox
    Private WithEvents Label22 As SectionReportModel.Label
    Private WithEvents txtReportTitleSummary As SectionReportModel.TextBox
End Class
