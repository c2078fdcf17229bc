<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PaymentInvoice_Voucher_ChildCarePaymentStatementReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PaymentInvoice_Voucher_ChildCarePaymentStatementReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.txtPageNumber = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtCityZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherMonthYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPvTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPVFees = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPvSubTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonthTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonthFees = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonthSubtotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonthChildCnt = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonthFamilyCnt = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonthPvCnt = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox33 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamlyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSubtotal_PaymentSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFees_PaymentSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal_PaymentSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.VoucherMonthYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.VoucherMonthYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCityZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherMonthYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPvTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPVFees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPvSubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonthTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonthFees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonthSubtotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonthChildCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonthFamilyCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonthPvCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubtotal_PaymentSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFees_PaymentSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal_PaymentSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label51, Me.LogoImage, Me.TextBox10, Me.TextBox11, Me.TextBox17})
        Me.PageHeader.Height = 0.8648329!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label51
        '
        Me.Label51.DataField = "AgencyName"
        Me.Label51.Height = 0.218!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 4.584!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label51.Tag = ""
        Me.Label51.Text = "Agency Name"
        Me.Label51.Top = 0.0!
        Me.Label51.Width = 3.251!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.811!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.0!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.0!
        Me.LogoImage.Width = 1.795!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "MailAddress1"
        Me.TextBox10.Height = 0.1982501!
        Me.TextBox10.Left = 4.584!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center; white-sp" &
    "ace: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "MailAddress1"
        Me.TextBox10.Top = 0.218!
        Me.TextBox10.Width = 3.251!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "MailAgencyCSZ"
        Me.TextBox11.Height = 0.18725!
        Me.TextBox11.Left = 4.584!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center; white-sp" &
    "ace: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "MailAgencyCSZ"
        Me.TextBox11.Top = 0.4160001!
        Me.TextBox11.Width = 3.251!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "AgencyPhonesFormatted"
        Me.TextBox17.Height = 0.2080002!
        Me.TextBox17.Left = 4.584!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: center; white-sp" &
    "ace: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "AgencyPhone"
        Me.TextBox17.Top = 0.603!
        Me.TextBox17.Width = 3.251!
        '
        'Detail
        '
        Me.Detail.Height = 0.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Visible = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.txtPageNumber, Me.Line2})
        Me.PageFooter.Height = 0.375!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{RunDateTime:MMMM d, yyyy}"
        Me.ReportInfo1.Height = 0.1979167!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-style: italic; font-weight: bold"
        Me.ReportInfo1.Top = 0.114!
        Me.ReportInfo1.Width = 3.24!
        '
        'txtPageNumber
        '
        Me.txtPageNumber.FormatString = "Page {PageNumber} of {PageCount}"
        Me.txtPageNumber.Height = 0.2!
        Me.txtPageNumber.Left = 4.704!
        Me.txtPageNumber.Name = "txtPageNumber"
        Me.txtPageNumber.Style = resources.GetString("txtPageNumber.Style")
        Me.txtPageNumber.Top = 0.112!
        Me.txtPageNumber.Visible = False
        Me.txtPageNumber.Width = 3.246!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 8.202001!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 8.202001!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.0!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.txtCityZip, Me.txtProvider, Me.txtProviderAddress, Me.TextBox1, Me.Label25, Me.TextBox7, Me.Label2, Me.TextBox2, Me.txtVoucherMonthYear, Me.Label5, Me.Label18, Me.Label17, Me.Label16, Me.Label8, Me.Label1, Me.Label9, Me.Label3})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 1.395!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'Shape1
        '
        Me.Shape1.Height = 0.27!
        Me.Shape1.Left = 0.0!
        Me.Shape1.LineWeight = 3.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 1.125!
        Me.Shape1.Width = 7.98!
        '
        'txtCityZip
        '
        Me.txtCityZip.DataField = "ProviderCityStateZip"
        Me.txtCityZip.Height = 0.205!
        Me.txtCityZip.Left = 0.075!
        Me.txtCityZip.Name = "txtCityZip"
        Me.txtCityZip.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtCityZip.Tag = ""
        Me.txtCityZip.Text = "CityStateZip"
        Me.txtCityZip.Top = 0.8710001!
        Me.txtCityZip.Width = 3.74!
        '
        'txtProvider
        '
        Me.txtProvider.DataField = "PayeeName"
        Me.txtProvider.Height = 0.188!
        Me.txtProvider.Left = 0.078!
        Me.txtProvider.Name = "txtProvider"
        Me.txtProvider.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProvider.Tag = ""
        Me.txtProvider.Text = "ProviderName"
        Me.txtProvider.Top = 0.283!
        Me.txtProvider.Width = 3.74!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.DataField = "Address1"
        Me.txtProviderAddress.Height = 0.1880001!
        Me.txtProviderAddress.Left = 0.075!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "Address1"
        Me.txtProviderAddress.Top = 0.683!
        Me.txtProviderAddress.Width = 3.74!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProviderName"
        Me.TextBox1.Height = 0.212!
        Me.TextBox1.Left = 0.075!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ContactName"
        Me.TextBox1.Top = 0.471!
        Me.TextBox1.Width = 3.74!
        '
        'Label25
        '
        Me.Label25.Height = 0.212!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 4.546!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Provider Id:"
        Me.Label25.Top = 0.471!
        Me.Label25.Width = 1.352167!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "ProviderTypeAndID"
        Me.TextBox7.Height = 0.212!
        Me.TextBox7.Left = 5.919001!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "ProviderID"
        Me.TextBox7.Top = 0.471!
        Me.TextBox7.Width = 1.503!
        '
        'Label2
        '
        Me.Label2.Height = 0.188!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.546!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Vendor Number:"
        Me.Label2.Top = 0.683!
        Me.Label2.Width = 1.373167!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ProviderAPID"
        Me.TextBox2.Height = 0.171!
        Me.TextBox2.Left = 5.919!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "ProviderAPID"
        Me.TextBox2.Top = 0.7!
        Me.TextBox2.Width = 1.482!
        '
        'txtVoucherMonthYear
        '
        Me.txtVoucherMonthYear.DataField = "VoucherMonthYear"
        Me.txtVoucherMonthYear.Height = 0.2050001!
        Me.txtVoucherMonthYear.Left = 5.919!
        Me.txtVoucherMonthYear.Name = "txtVoucherMonthYear"
        Me.txtVoucherMonthYear.Style = "font-size: 10pt; font-weight: normal; ddo-char-set: 1"
        Me.txtVoucherMonthYear.Text = "VoucherMonthYear"
        Me.txtVoucherMonthYear.Top = 0.8710001!
        Me.txtVoucherMonthYear.Width = 1.482!
        '
        'Label5
        '
        Me.Label5.Height = 0.2050001!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.546!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 10pt; font-weight: bold; ddo-char-set: 1"
        Me.Label5.Text = "Payment Month:"
        Me.Label5.Top = 0.8710001!
        Me.Label5.Width = 1.373001!
        '
        'Label18
        '
        Me.Label18.Height = 0.175!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 6.564!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-size: 9pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.Label18.Text = "IXROREL Payment"
        Me.Label18.Top = 1.183!
        Me.Label18.Width = 1.281!
        '
        'Label17
        '
        Me.Label17.Height = 0.175!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 5.233!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Red; font-size: 9pt; font-weight: bold; text-align: right; ddo-char-set: 1" &
    ""
        Me.Label17.Text = "Fam Fees Paid"
        Me.Label17.Top = 1.183!
        Me.Label17.Width = 1.331!
        '
        'Label16
        '
        Me.Label16.Height = 0.1749998!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 4.272!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 9pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.Label16.Text = "Fam Total"
        Me.Label16.Top = 1.183!
        Me.Label16.Width = 0.960999!
        '
        'Label8
        '
        Me.Label8.Height = 0.175!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.534!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label8.Text = "Child"
        Me.Label8.Top = 1.183!
        Me.Label8.Width = 1.296!
        '
        'Label1
        '
        Me.Label1.Height = 0.2829999!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 11pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label1.Text = "CHILD CARE PAYMENT STATEMENT"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 4.771!
        '
        'Label9
        '
        Me.Label9.Height = 0.175!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.07800007!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label9.Text = "Family"
        Me.Label9.Top = 1.183!
        Me.Label9.Width = 1.029!
        '
        'Label3
        '
        Me.Label3.Height = 0.175!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.974!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 9pt; font-weight: bold; ddo-char-set: 1"
        Me.Label3.Text = "Allowable"
        Me.Label3.Top = 1.183!
        Me.Label3.Width = 1.029!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape2, Me.TextBox15, Me.Label26, Me.Label27, Me.TextBox6, Me.TextBox8, Me.TextBox9, Me.txtPvTotal, Me.txtPVFees, Me.txtPvSubTotal, Me.Line1})
        Me.ProviderIDFooter.Height = 0.8430827!
        Me.ProviderIDFooter.KeepTogether = True
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.ProviderIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "VoucherMonthYear"
        Me.TextBox15.Height = 0.262!
        Me.TextBox15.Left = 2.24!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "font-size: 11pt; font-weight: bold; ddo-char-set: 1"
        Me.TextBox15.Text = "VoucherMonthYear"
        Me.TextBox15.Top = 0.083!
        Me.TextBox15.Width = 1.473!
        '
        'Label26
        '
        Me.Label26.Height = 0.2710001!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.07800007!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Provider Payment Summary"
        Me.Label26.Top = 0.074!
        Me.Label26.Width = 2.749!
        '
        'Shape2
        '
        Me.Shape2.Height = 0.826!
        Me.Shape2.Left = 0.0!
        Me.Shape2.LineWeight = 3.0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Top = 0.0!
        Me.Shape2.Width = 7.98!
        '
        'Label27
        '
        Me.Label27.Height = 0.452!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.075!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Payment Note: Additional factors may be applied. Variable schedules are paid on a" &
    "ctual usage of care that may result in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " c" &
    "o-pay."
        Me.Label27.Top = 0.345!
        Me.Label27.Width = 4.072001!
        '
        'TextBox6
        '
        Me.TextBox6.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox6.Height = 0.2!
        Me.TextBox6.Left = 6.729!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "font-size: 11pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.TextBox6.Text = "IXROREL Payment"
        Me.TextBox6.Top = 0.12!
        Me.TextBox6.Width = 1.2!
        '
        'TextBox8
        '
        Me.TextBox8.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox8.Height = 0.2!
        Me.TextBox8.Left = 5.398!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "color: Red; font-size: 11pt; font-weight: bold; text-align: right; ddo-char-set:" &
    " 1"
        Me.TextBox8.Text = "Fam Fees Paid"
        Me.TextBox8.Top = 0.12!
        Me.TextBox8.Width = 1.331!
        '
        'TextBox9
        '
        Me.TextBox9.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox9.Height = 0.2!
        Me.TextBox9.Left = 3.713!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Style = "font-size: 11pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.TextBox9.Text = "Max Reimbursement"
        Me.TextBox9.Top = 0.12!
        Me.TextBox9.Width = 1.684999!
        '
        'txtPvTotal
        '
        Me.txtPvTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtPvTotal.Height = 0.2!
        Me.txtPvTotal.Left = 6.752!
        Me.txtPvTotal.Name = "txtPvTotal"
        Me.txtPvTotal.OutputFormat = resources.GetString("txtPvTotal.OutputFormat")
        Me.txtPvTotal.Style = "font-size: 11pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.txtPvTotal.Text = "Total"
        Me.txtPvTotal.Top = 0.522!
        Me.txtPvTotal.Width = 1.177!
        '
        'txtPVFees
        '
        Me.txtPVFees.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtPVFees.Height = 0.2!
        Me.txtPVFees.Left = 5.523!
        Me.txtPVFees.Name = "txtPVFees"
        Me.txtPVFees.OutputFormat = resources.GetString("txtPVFees.OutputFormat")
        Me.txtPVFees.Style = "color: Red; font-size: 11pt; font-weight: bold; text-align: right; ddo-char-set: " &
    "1"
        Me.txtPVFees.Text = "FamilyFees"
        Me.txtPVFees.Top = 0.522!
        Me.txtPVFees.Width = 1.206!
        '
        'txtPvSubTotal
        '
        Me.txtPvSubTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtPvSubTotal.Height = 0.2!
        Me.txtPvSubTotal.Left = 4.452!
        Me.txtPvSubTotal.Name = "txtPvSubTotal"
        Me.txtPvSubTotal.OutputFormat = resources.GetString("txtPvSubTotal.OutputFormat")
        Me.txtPvSubTotal.Style = "font-size: 11pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.txtPvSubTotal.Text = "FamilyTotal"
        Me.txtPvSubTotal.Top = 0.522!
        Me.txtPvSubTotal.Width = 1.033001!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 3.818!
        Me.Line1.LineWeight = 3.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.428!
        Me.Line1.Width = 4.162!
        Me.Line1.X1 = 3.818!
        Me.Line1.X2 = 7.98!
        Me.Line1.Y1 = 0.428!
        Me.Line1.Y2 = 0.428!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.01041667!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0.0!
        Me.ReportFooter1.Name = "ReportFooter1"
        Me.ReportFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Shape3
        '
        Me.Shape3.Height = 2.294!
        Me.Shape3.Left = 0.0!
        Me.Shape3.LineWeight = 3.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0.0!
        Me.Shape3.Width = 7.98!
        '
        'Label28
        '
        Me.Label28.Height = 0.2829999!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.075!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label28.Text = "CHILD CARE PAYMENTS MADE FOR THE MONTH OF:"
        Me.Label28.Top = 0.219!
        Me.Label28.Width = 4.471!
        '
        'TextBox20
        '
        Me.TextBox20.DataField = "VoucherMonthYear"
        Me.TextBox20.Height = 0.262!
        Me.TextBox20.Left = 4.584!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "font-size: 12pt; font-weight: bold"
        Me.TextBox20.Text = "VoucherMonthYear"
        Me.TextBox20.Top = 0.219!
        Me.TextBox20.Width = 1.906!
        '
        'TextBox21
        '
        Me.TextBox21.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox21.Height = 0.2!
        Me.TextBox21.Left = 6.725!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.OutputFormat = resources.GetString("TextBox21.OutputFormat")
        Me.TextBox21.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.TextBox21.Text = "Total"
        Me.TextBox21.Top = 1.527!
        Me.TextBox21.Width = 1.116999!
        '
        'TextBox22
        '
        Me.TextBox22.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox22.Height = 0.2!
        Me.TextBox22.Left = 5.62!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.OutputFormat = resources.GetString("TextBox22.OutputFormat")
        Me.TextBox22.Style = "color: Red; font-size: 12pt; font-weight: bold; text-align: right"
        Me.TextBox22.Text = "Less Fees"
        Me.TextBox22.Top = 1.527!
        Me.TextBox22.Width = 1.085001!
        '
        'TextBox23
        '
        Me.TextBox23.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox23.Height = 0.2!
        Me.TextBox23.Left = 4.584!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.OutputFormat = resources.GetString("TextBox23.OutputFormat")
        Me.TextBox23.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.TextBox23.Text = "Sub-Total"
        Me.TextBox23.Top = 1.527!
        Me.TextBox23.Width = 1.033001!
        '
        'TextBox24
        '
        Me.TextBox24.Height = 0.2!
        Me.TextBox24.Left = 3.348!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "font-size: 12pt; font-weight: bold; text-align: left"
        Me.TextBox24.Text = "Provider Total:"
        Me.TextBox24.Top = 1.922!
        Me.TextBox24.Width = 1.19775!
        '
        'txtMonthTotal
        '
        Me.txtMonthTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtMonthTotal.DataField = "GrandTotal"
        Me.txtMonthTotal.Height = 0.2!
        Me.txtMonthTotal.Left = 6.725!
        Me.txtMonthTotal.Name = "txtMonthTotal"
        Me.txtMonthTotal.OutputFormat = resources.GetString("txtMonthTotal.OutputFormat")
        Me.txtMonthTotal.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.txtMonthTotal.Text = "Total"
        Me.txtMonthTotal.Top = 1.922!
        Me.txtMonthTotal.Width = 1.117!
        '
        'txtMonthFees
        '
        Me.txtMonthFees.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtMonthFees.DataField = "Fees"
        Me.txtMonthFees.Height = 0.2!
        Me.txtMonthFees.Left = 5.62!
        Me.txtMonthFees.Name = "txtMonthFees"
        Me.txtMonthFees.OutputFormat = resources.GetString("txtMonthFees.OutputFormat")
        Me.txtMonthFees.Style = "color: Red; font-size: 12pt; font-weight: bold; text-align: right"
        Me.txtMonthFees.Text = "Fees"
        Me.txtMonthFees.Top = 1.922!
        Me.txtMonthFees.Width = 1.085001!
        '
        'txtMonthSubtotal
        '
        Me.txtMonthSubtotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtMonthSubtotal.DataField = "Subtotal"
        Me.txtMonthSubtotal.Height = 0.2!
        Me.txtMonthSubtotal.Left = 4.584!
        Me.txtMonthSubtotal.Name = "txtMonthSubtotal"
        Me.txtMonthSubtotal.OutputFormat = resources.GetString("txtMonthSubtotal.OutputFormat")
        Me.txtMonthSubtotal.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.txtMonthSubtotal.Text = "Subtotal"
        Me.txtMonthSubtotal.Top = 1.922!
        Me.txtMonthSubtotal.Width = 1.033001!
        '
        'txtMonthChildCnt
        '
        Me.txtMonthChildCnt.DataField = "GrandTotal_ChildCount"
        Me.txtMonthChildCnt.Height = 0.2!
        Me.txtMonthChildCnt.Left = 2.161!
        Me.txtMonthChildCnt.Name = "txtMonthChildCnt"
        Me.txtMonthChildCnt.Style = "font-size: 12pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.txtMonthChildCnt.Text = "ChildCount"
        Me.txtMonthChildCnt.Top = 1.922!
        Me.txtMonthChildCnt.Width = 0.813!
        '
        'txtMonthFamilyCnt
        '
        Me.txtMonthFamilyCnt.DataField = "GrandTotal_FamilyCount"
        Me.txtMonthFamilyCnt.Height = 0.2!
        Me.txtMonthFamilyCnt.Left = 0.416!
        Me.txtMonthFamilyCnt.Name = "txtMonthFamilyCnt"
        Me.txtMonthFamilyCnt.Style = "font-size: 12pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.txtMonthFamilyCnt.Text = "FamilyCount"
        Me.txtMonthFamilyCnt.Top = 1.922!
        Me.txtMonthFamilyCnt.Width = 0.813!
        '
        'TextBox31
        '
        Me.TextBox31.Height = 0.2!
        Me.TextBox31.Left = 0.10375!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Style = "font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.TextBox31.Text = "Number Of Families:"
        Me.TextBox31.Top = 1.526583!
        Me.TextBox31.Width = 1.74925!
        '
        'TextBox32
        '
        Me.TextBox32.Height = 0.2!
        Me.TextBox32.Left = 2.009!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Style = "font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.TextBox32.Text = "Number Of Children:"
        Me.TextBox32.Top = 1.527!
        Me.TextBox32.Width = 1.957!
        '
        'txtMonthPvCnt
        '
        Me.txtMonthPvCnt.DataField = "GrandTotal_ProviderCount"
        Me.txtMonthPvCnt.Height = 0.2!
        Me.txtMonthPvCnt.Left = 0.416!
        Me.txtMonthPvCnt.Name = "txtMonthPvCnt"
        Me.txtMonthPvCnt.Style = "font-size: 12pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.txtMonthPvCnt.Text = "ProviderCount"
        Me.txtMonthPvCnt.Top = 1.057!
        Me.txtMonthPvCnt.Width = 0.813!
        '
        'TextBox33
        '
        Me.TextBox33.Height = 0.2!
        Me.TextBox33.Left = 0.115!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Style = "font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.TextBox33.Text = "Number Of  Providers:"
        Me.TextBox33.Top = 0.744!
        Me.TextBox33.Width = 2.712!
        '
        'FamlyIDHeader
        '
        Me.FamlyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label12, Me.txtSubtotal_PaymentSource, Me.txtFees_PaymentSource, Me.txtTotal_PaymentSource})
        Me.FamlyIDHeader.DataField = "FamilyID"
        Me.FamlyIDHeader.Height = 0.158!
        Me.FamlyIDHeader.Name = "FamlyIDHeader"
        '
        'Label12
        '
        Me.Label12.DataField = "FamilyName"
        Me.Label12.Height = 0.158!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.003000021!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label12.Text = "FamilyName"
        Me.Label12.Top = 0.0!
        Me.Label12.Width = 4.144001!
        '
        'txtSubtotal_PaymentSource
        '
        Me.txtSubtotal_PaymentSource.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtSubtotal_PaymentSource.DataField = "FamilyTotal"
        Me.txtSubtotal_PaymentSource.Height = 0.158!
        Me.txtSubtotal_PaymentSource.Left = 4.272!
        Me.txtSubtotal_PaymentSource.Name = "txtSubtotal_PaymentSource"
        Me.txtSubtotal_PaymentSource.OutputFormat = resources.GetString("txtSubtotal_PaymentSource.OutputFormat")
        Me.txtSubtotal_PaymentSource.Style = "font-size: 8pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.txtSubtotal_PaymentSource.Text = "FamilyTotal"
        Me.txtSubtotal_PaymentSource.Top = 0.0!
        Me.txtSubtotal_PaymentSource.Width = 1.033001!
        '
        'txtFees_PaymentSource
        '
        Me.txtFees_PaymentSource.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFees_PaymentSource.DataField = "FamilyFees"
        Me.txtFees_PaymentSource.Height = 0.158!
        Me.txtFees_PaymentSource.Left = 5.695!
        Me.txtFees_PaymentSource.Name = "txtFees_PaymentSource"
        Me.txtFees_PaymentSource.OutputFormat = resources.GetString("txtFees_PaymentSource.OutputFormat")
        Me.txtFees_PaymentSource.Style = "color: Red; font-size: 8pt; font-weight: bold; text-align: right; ddo-char-set: " &
    "1"
        Me.txtFees_PaymentSource.Text = "Fees"
        Me.txtFees_PaymentSource.Top = 0.0!
        Me.txtFees_PaymentSource.Width = 0.8690007!
        '
        'txtTotal_PaymentSource
        '
        Me.txtTotal_PaymentSource.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtTotal_PaymentSource.DataField = "GrandTotal"
        Me.txtTotal_PaymentSource.Height = 0.158!
        Me.txtTotal_PaymentSource.Left = 6.965!
        Me.txtTotal_PaymentSource.Name = "txtTotal_PaymentSource"
        Me.txtTotal_PaymentSource.OutputFormat = resources.GetString("txtTotal_PaymentSource.OutputFormat")
        Me.txtTotal_PaymentSource.Style = "font-size: 8pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.txtTotal_PaymentSource.Text = "GrandTotal"
        Me.txtTotal_PaymentSource.Top = 0.0!
        Me.txtTotal_PaymentSource.Width = 0.8699994!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line4})
        Me.FamilyIDFooter.Height = 0.04958367!
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.LineWeight = 3.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.0!
        Me.Line4.Width = 7.98!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 7.98!
        Me.Line4.Y1 = 0.0!
        Me.Line4.Y2 = 0.0!
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox4, Me.Label13, Me.TextBox5, Me.TextBox3})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0.145!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "ChildID"
        Me.TextBox4.Height = 0.134!
        Me.TextBox4.Left = 0.003000021!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "font-size: 10pt; font-weight: normal; ddo-char-set: 1"
        Me.TextBox4.Text = "ChildID"
        Me.TextBox4.Top = 0.012!
        Me.TextBox4.Visible = False
        Me.TextBox4.Width = 0.5172504!
        '
        'Label13
        '
        Me.Label13.Height = 0.145!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.003000021!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 10pt; font-weight: bold; ddo-char-set: 1"
        Me.Label13.Text = "Child Id:"
        Me.Label13.Top = 0.0!
        Me.Label13.Visible = False
        Me.Label13.Width = 0.585!
        '
        'TextBox5
        '
        Me.TextBox5.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox5.DataField = "Total"
        Me.TextBox5.Height = 0.145!
        Me.TextBox5.Left = 2.974!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "font-size: 7pt; font-weight: normal; ddo-char-set: 1"
        Me.TextBox5.Text = "Total"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 1.029!
        '
        'TextBox3
        '
        Me.TextBox3.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox3.DataField = "ChildName"
        Me.TextBox3.Height = 0.145!
        Me.TextBox3.Left = 0.5879998!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "font-size: 7pt; font-weight: normal; ddo-char-set: 1"
        Me.TextBox3.Text = "ChildName"
        Me.TextBox3.Top = 0.001!
        Me.TextBox3.Width = 2.242!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0.0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'VoucherMonthYearHeader
        '
        Me.VoucherMonthYearHeader.DataField = "VoucherMonthYear"
        Me.VoucherMonthYearHeader.Height = 0.0!
        Me.VoucherMonthYearHeader.Name = "VoucherMonthYearHeader"
        '
        'VoucherMonthYearFooter
        '
        Me.VoucherMonthYearFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label28, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.txtMonthTotal, Me.txtMonthFees, Me.txtMonthSubtotal, Me.txtMonthChildCnt, Me.txtMonthFamilyCnt, Me.TextBox31, Me.TextBox32, Me.txtMonthPvCnt, Me.TextBox33})
        Me.VoucherMonthYearFooter.Height = 2.294!
        Me.VoucherMonthYearFooter.KeepTogether = True
        Me.VoucherMonthYearFooter.Name = "VoucherMonthYearFooter"
        Me.VoucherMonthYearFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'PaymentInvoice_Voucher_ChildCarePaymentStatementReport
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.VoucherMonthYearHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.FamlyIDHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.VoucherMonthYearFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
    "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCityZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherMonthYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPvTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPVFees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPvSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonthTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonthFees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonthSubtotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonthChildCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonthFamilyCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonthPvCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubtotal_PaymentSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFees_PaymentSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal_PaymentSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents FamlyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCityZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVoucherMonthYear As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal_PaymentSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFees_PaymentSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubtotal_PaymentSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents txtPageNumber As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPvTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPVFees As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPvSubTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMonthTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMonthFees As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMonthSubtotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMonthChildCnt As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMonthFamilyCnt As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox32 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMonthPvCnt As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox33 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents VoucherMonthYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents VoucherMonthYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
