<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PaymentInvoice_Voucher_MonthlyAmountPaidReport
	Inherits GrapeCity.ActiveReports.SectionReport

	Public Sub New()
		InitializeComponent()
	End Sub

	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PaymentInvoice_Voucher_MonthlyAmountPaidReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.txtPageNumber = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.SpecialistIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblExpected = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblRec = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblLate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTotal_PaymentSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFees_CB = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubtotal_CB = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.UserIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.subFamilyCnt = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.subChildrenCnt = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SubTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.subFees = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.subSubTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.VoucherMonthYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.VoucherMonthYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblGtExpected = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblGtRec = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblGtLate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblgtFamily = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblgtChildren = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblGtTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblGtFees = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblGtSubTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ProgramCodeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramCodeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblExpected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal_PaymentSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFees_CB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubtotal_CB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.subFamilyCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.subChildrenCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.subFees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.subSubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGtExpected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGtRec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGtLate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblgtFamily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblgtChildren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGtFees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGtSubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label51, Me.LogoImage, Me.TextBox10, Me.TextBox17})
        Me.PageHeader.Height = 1.635417!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.2829999!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.047!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 18pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.Label1.Text = "MONTHLY AMOUNTS PAID"
        Me.Label1.Top = 1.276!
        Me.Label1.Width = 7.5!
        '
        'Label51
        '
        Me.Label51.DataField = "AgencyName"
        Me.Label51.Height = 0.334!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 2.887!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.Label51.Tag = ""
        Me.Label51.Text = "Agency Name"
        Me.Label51.Top = 0.05699998!
        Me.Label51.Width = 4.692!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.969!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = -3.72529E-09!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0.05699998!
        Me.LogoImage.Width = 2.012!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "AgencyAddress"
        Me.TextBox10.Height = 0.229!
        Me.TextBox10.Left = 2.912!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; tex" &
    "t-align: right; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "AgencyAddres"
        Me.TextBox10.Top = 0.391!
        Me.TextBox10.Width = 4.692001!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "AgencyPhonesFormatted"
        Me.TextBox17.Height = 0.219!
        Me.TextBox17.Left = 2.887!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; tex" &
    "t-align: right; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "AgencyPhonesFormatted"
        Me.TextBox17.Top = 0.703!
        Me.TextBox17.Width = 4.692001!
        '
        'Detail
        '
        Me.Detail.Height = 0.0!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.txtPageNumber, Me.Line2})
        Me.PageFooter.Height = 0.4270833!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{RunDateTime:MMMM d, yyyy}"
        Me.ReportInfo1.Height = 0.1979167!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-style: italic; font-weight: bold"
        Me.ReportInfo1.Top = 0.09400004!
        Me.ReportInfo1.Width = 3.24!
        '
        'txtPageNumber
        '
        Me.txtPageNumber.FormatString = "Page {PageNumber} of {PageCount}"
        Me.txtPageNumber.Height = 0.2!
        Me.txtPageNumber.Left = 3.874!
        Me.txtPageNumber.Name = "txtPageNumber"
        Me.txtPageNumber.Style = resources.GetString("txtPageNumber.Style")
        Me.txtPageNumber.Top = 0.09399998!
        Me.txtPageNumber.Width = 3.563!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.09400004!
        Me.Line2.Width = 7.5!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 7.5!
        Me.Line2.Y1 = 0.09400004!
        Me.Line2.Y2 = 0.09400004!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 5.960464E-08!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.348!
        Me.Line1.Width = 3.0!
        Me.Line1.X1 = 5.960464E-08!
        Me.Line1.X2 = 3.0!
        Me.Line1.Y1 = 1.348!
        Me.Line1.Y2 = 1.348!
        '
        'SpecialistIDHeader
        '
        Me.SpecialistIDHeader.DataField = "SpecialistID"
        Me.SpecialistIDHeader.Height = 0.0!
        Me.SpecialistIDHeader.Name = "SpecialistIDHeader"
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 5.960464E-08!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 1.687!
        Me.Line3.Width = 3.0!
        Me.Line3.X1 = 5.960464E-08!
        Me.Line3.X2 = 3.0!
        Me.Line3.Y1 = 1.687!
        Me.Line3.Y2 = 1.687!
        '
        'Label3
        '
        Me.Label3.Height = 0.263!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.093!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 12pt; font-weight: bold"
        Me.Label3.Text = "Expected"
        Me.Label3.Top = 1.795!
        Me.Label3.Width = 1.303!
        '
        'Label5
        '
        Me.Label5.Height = 0.263!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.09300006!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 12pt; font-weight: bold"
        Me.Label5.Text = "Late not submitted"
        Me.Label5.Top = 2.492!
        Me.Label5.Width = 1.647!
        '
        'Label7
        '
        Me.Label7.Height = 0.263!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.093!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 12pt; font-weight: bold"
        Me.Label7.Text = "SIGN-IN-SHEETS"
        Me.Label7.Top = 1.424!
        Me.Label7.Width = 1.647!
        '
        'Label8
        '
        Me.Label8.Height = 0.263!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.994!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 12pt; font-weight: bold"
        Me.Label8.Text = "NUMBER"
        Me.Label8.Top = 1.424!
        Me.Label8.Width = 0.9180001!
        '
        'lblExpected
        '
        Me.lblExpected.DataField = "Expected"
        Me.lblExpected.Height = 0.263!
        Me.lblExpected.HyperLink = Nothing
        Me.lblExpected.Left = 1.937!
        Me.lblExpected.Name = "lblExpected"
        Me.lblExpected.Style = "font-size: 12pt; font-weight: bold"
        Me.lblExpected.Text = "Expected"
        Me.lblExpected.Top = 1.795!
        Me.lblExpected.Width = 0.9750001!
        '
        'lblRec
        '
        Me.lblRec.DataField = "Received"
        Me.lblRec.Height = 0.263!
        Me.lblRec.HyperLink = Nothing
        Me.lblRec.Left = 1.937!
        Me.lblRec.Name = "lblRec"
        Me.lblRec.Style = "font-size: 12pt; font-weight: bold"
        Me.lblRec.Text = "Received"
        Me.lblRec.Top = 2.149!
        Me.lblRec.Width = 0.9750001!
        '
        'lblLate
        '
        Me.lblLate.DataField = "Late"
        Me.lblLate.Height = 0.263!
        Me.lblLate.HyperLink = Nothing
        Me.lblLate.Left = 1.937!
        Me.lblLate.Name = "lblLate"
        Me.lblLate.Style = "font-size: 12pt; font-weight: bold"
        Me.lblLate.Text = "LateCount"
        Me.lblLate.Top = 2.492!
        Me.lblLate.Width = 0.975!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 3.161!
        Me.Line4.Width = 7.604001!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 7.604001!
        Me.Line4.Y1 = 3.161!
        Me.Line4.Y2 = 3.161!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 3.583!
        Me.Line5.Width = 7.604001!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 7.604001!
        Me.Line5.Y1 = 3.583!
        Me.Line5.Y2 = 3.583!
        '
        'Label13
        '
        Me.Label13.Height = 0.263!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.09299994!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 12pt; font-weight: bold"
        Me.Label13.Text = "TYPE OF CARE"
        Me.Label13.Top = 3.237!
        Me.Label13.Width = 1.647!
        '
        'Label17
        '
        Me.Label17.Height = 0.263!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 1.787!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-size: 12pt; font-weight: bold"
        Me.Label17.Text = "FAMILIES"
        Me.Label17.Top = 3.237!
        Me.Label17.Width = 0.918!
        '
        'Label14
        '
        Me.Label14.Height = 0.263!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.1860001!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 12pt; font-weight: bold"
        Me.Label14.Text = "Center Based"
        Me.Label14.Top = 3.775!
        Me.Label14.Width = 1.303!
        '
        'Label18
        '
        Me.Label18.Height = 0.263!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.186!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-size: 12pt; font-weight: bold"
        Me.Label18.Text = "Exempt Care"
        Me.Label18.Top = 4.326!
        Me.Label18.Width = 1.303!
        '
        'Label19
        '
        Me.Label19.Height = 0.263!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.1860001!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 12pt; font-weight: bold"
        Me.Label19.Text = "Family Day Care"
        Me.Label19.Top = 4.826!
        Me.Label19.Width = 1.438!
        '
        'Label20
        '
        Me.Label20.Height = 0.263!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 2.793!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 12pt; font-weight: bold"
        Me.Label20.Text = "CHILDREN"
        Me.Label20.Top = 3.237!
        Me.Label20.Width = 0.918!
        '
        'Label21
        '
        Me.Label21.Height = 0.263!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 5.27!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label21.Text = "LESS FEE"
        Me.Label21.Top = 3.237!
        Me.Label21.Width = 0.918!
        '
        'Label22
        '
        Me.Label22.Height = 0.263!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 6.355!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label22.Text = "TOTAL"
        Me.Label22.Top = 3.237!
        Me.Label22.Width = 1.249!
        '
        'Label23
        '
        Me.Label23.Height = 0.263!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 3.758!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label23.Text = "SUB TOTAL"
        Me.Label23.Top = 3.237!
        Me.Label23.Width = 1.356!
        '
        'Label15
        '
        Me.Label15.DataField = "CenterBasedFamilyCount"
        Me.Label15.Height = 0.263!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 1.787!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 12pt; font-weight: bold"
        Me.Label15.Text = "FAMILIES"
        Me.Label15.Top = 3.775!
        Me.Label15.Width = 0.918!
        '
        'Label30
        '
        Me.Label30.DataField = "ExemptFamilyCount"
        Me.Label30.Height = 0.263!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 1.787!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-size: 12pt; font-weight: bold"
        Me.Label30.Text = "FAMILIES"
        Me.Label30.Top = 4.326!
        Me.Label30.Width = 0.918!
        '
        'Label31
        '
        Me.Label31.DataField = "FamilyCareFamilyCount"
        Me.Label31.Height = 0.263!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 1.787!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-size: 12pt; font-weight: bold"
        Me.Label31.Text = "FAMILIES"
        Me.Label31.Top = 4.826!
        Me.Label31.Width = 0.918!
        '
        'Label32
        '
        Me.Label32.DataField = "CenterBasedChildCount"
        Me.Label32.Height = 0.263!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 2.793!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-size: 12pt; font-weight: bold"
        Me.Label32.Text = "CHILDREN"
        Me.Label32.Top = 3.775!
        Me.Label32.Width = 0.918!
        '
        'Label33
        '
        Me.Label33.DataField = "ExemptChildCount"
        Me.Label33.Height = 0.263!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 2.793!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-size: 12pt; font-weight: bold"
        Me.Label33.Text = "CHILDREN"
        Me.Label33.Top = 4.326!
        Me.Label33.Width = 0.918!
        '
        'Label34
        '
        Me.Label34.DataField = "FamilyCareChildCount"
        Me.Label34.Height = 0.263!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 2.793!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-size: 12pt; font-weight: bold"
        Me.Label34.Text = "CHILDREN"
        Me.Label34.Top = 4.826!
        Me.Label34.Width = 0.918!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "VoucherMonthYear"
        Me.TextBox1.Height = 0.263!
        Me.TextBox1.Left = 3.899!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-size: 12pt; font-weight: bold"
        Me.TextBox1.Text = "VoucherMonthYear"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 2.28!
        '
        'Label2
        '
        Me.Label2.Height = 0.263!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.226!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 12pt; font-weight: bold"
        Me.Label2.Text = "MONTH OF:"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 1.673!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "Technician"
        Me.TextBox2.Height = 0.263!
        Me.TextBox2.Left = 3.899!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-size: 12pt; font-weight: bold"
        Me.TextBox2.Text = "UsersInitial"
        Me.TextBox2.Top = 0.4660001!
        Me.TextBox2.Width = 2.28!
        '
        'Label16
        '
        Me.Label16.Height = 0.263!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 2.226!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 12pt; font-weight: bold"
        Me.Label16.Text = "Tech #:"
        Me.Label16.Top = 0.4660001!
        Me.Label16.Width = 1.673!
        '
        'txtTotal_PaymentSource
        '
        Me.txtTotal_PaymentSource.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtTotal_PaymentSource.DataField = "CenterBasedTotal"
        Me.txtTotal_PaymentSource.Height = 0.263!
        Me.txtTotal_PaymentSource.Left = 6.355!
        Me.txtTotal_PaymentSource.Name = "txtTotal_PaymentSource"
        Me.txtTotal_PaymentSource.OutputFormat = resources.GetString("txtTotal_PaymentSource.OutputFormat")
        Me.txtTotal_PaymentSource.Style = "font-size: 12pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.txtTotal_PaymentSource.Text = "TOTAL"
        Me.txtTotal_PaymentSource.Top = 3.775!
        Me.txtTotal_PaymentSource.Width = 1.249!
        '
        'txtFees_CB
        '
        Me.txtFees_CB.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFees_CB.DataField = "CenterBasedFee"
        Me.txtFees_CB.Height = 0.263!
        Me.txtFees_CB.Left = 5.27!
        Me.txtFees_CB.Name = "txtFees_CB"
        Me.txtFees_CB.OutputFormat = resources.GetString("txtFees_CB.OutputFormat")
        Me.txtFees_CB.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: right; ddo-char-se" &
    "t: 1"
        Me.txtFees_CB.Text = "LESS FEE"
        Me.txtFees_CB.Top = 3.775001!
        Me.txtFees_CB.Width = 0.9090004!
        '
        'txtSubtotal_CB
        '
        Me.txtSubtotal_CB.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtSubtotal_CB.DataField = "CenterBasedSubTotal"
        Me.txtSubtotal_CB.Height = 0.263!
        Me.txtSubtotal_CB.Left = 3.758!
        Me.txtSubtotal_CB.Name = "txtSubtotal_CB"
        Me.txtSubtotal_CB.OutputFormat = resources.GetString("txtSubtotal_CB.OutputFormat")
        Me.txtSubtotal_CB.Style = "font-size: 12pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.txtSubtotal_CB.Text = "Subtotal"
        Me.txtSubtotal_CB.Top = 3.775!
        Me.txtSubtotal_CB.Width = 1.356001!
        '
        'TextBox3
        '
        Me.TextBox3.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox3.DataField = "ExemptTotal"
        Me.TextBox3.Height = 0.263!
        Me.TextBox3.Left = 6.355!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "font-size: 12pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.TextBox3.Text = "TOTAL"
        Me.TextBox3.Top = 4.326!
        Me.TextBox3.Width = 1.249!
        '
        'TextBox4
        '
        Me.TextBox4.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox4.DataField = "ExemptFee"
        Me.TextBox4.Height = 0.263!
        Me.TextBox4.Left = 5.27!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: right; ddo-char-set" &
    ": 1"
        Me.TextBox4.Text = "LESS FEE"
        Me.TextBox4.Top = 4.326!
        Me.TextBox4.Width = 0.9180002!
        '
        'TextBox5
        '
        Me.TextBox5.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox5.DataField = "ExemptSubTotal"
        Me.TextBox5.Height = 0.263!
        Me.TextBox5.Left = 3.758!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "font-size: 12pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.TextBox5.Text = "Subtotal"
        Me.TextBox5.Top = 4.326!
        Me.TextBox5.Width = 1.356001!
        '
        'TextBox6
        '
        Me.TextBox6.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox6.DataField = "FamilyCareTotal"
        Me.TextBox6.Height = 0.263!
        Me.TextBox6.Left = 6.355!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "font-size: 12pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.TextBox6.Text = "TOTAL"
        Me.TextBox6.Top = 4.826!
        Me.TextBox6.Width = 1.249!
        '
        'TextBox7
        '
        Me.TextBox7.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox7.DataField = "FamilyCareFee"
        Me.TextBox7.Height = 0.263!
        Me.TextBox7.Left = 5.27!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: right; ddo-char-set" &
    ": 1"
        Me.TextBox7.Text = "LESS FEE"
        Me.TextBox7.Top = 4.826!
        Me.TextBox7.Width = 0.9180002!
        '
        'TextBox8
        '
        Me.TextBox8.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox8.DataField = "FamilyCareSubTotal"
        Me.TextBox8.Height = 0.263!
        Me.TextBox8.Left = 3.758!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "font-size: 12pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.TextBox8.Text = "Subtotal"
        Me.TextBox8.Top = 4.826!
        Me.TextBox8.Width = 1.356001!
        '
        'Label6
        '
        Me.Label6.Height = 0.263!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.093!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 12pt; font-weight: bold"
        Me.Label6.Text = "Received/Processed"
        Me.Label6.Top = 2.149!
        Me.Label6.Width = 1.676!
        '
        'UserIDFooter
        '
        Me.UserIDFooter.Height = 0.0!
        Me.UserIDFooter.Name = "UserIDFooter"
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.0!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0!
        Me.Line6.Width = 7.650958!
        Me.Line6.X1 = 0.0!
        Me.Line6.X2 = 7.650958!
        Me.Line6.Y1 = 0!
        Me.Line6.Y2 = 0!
        '
        'Line7
        '
        Me.Line7.Height = 8.940697E-08!
        Me.Line7.Left = 0.0!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.4219999!
        Me.Line7.Width = 7.650958!
        Me.Line7.X1 = 0.0!
        Me.Line7.X2 = 7.650958!
        Me.Line7.Y1 = 0.422!
        Me.Line7.Y2 = 0.4219999!
        '
        'Label24
        '
        Me.Label24.Height = 0.263!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.1399584!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-size: 12pt; font-weight: bold"
        Me.Label24.Text = "GRAND TOTAL"
        Me.Label24.Top = 0.07599998!
        Me.Label24.Width = 1.647!
        '
        'subFamilyCnt
        '
        Me.subFamilyCnt.DataField = "TotalFamilies"
        Me.subFamilyCnt.Height = 0.263!
        Me.subFamilyCnt.HyperLink = Nothing
        Me.subFamilyCnt.Left = 1.833958!
        Me.subFamilyCnt.Name = "subFamilyCnt"
        Me.subFamilyCnt.Style = "font-size: 12pt; font-weight: bold"
        Me.subFamilyCnt.Text = "FAMILIES"
        Me.subFamilyCnt.Top = 0.07600022!
        Me.subFamilyCnt.Width = 0.918!
        '
        'subChildrenCnt
        '
        Me.subChildrenCnt.DataField = "TotalChildren"
        Me.subChildrenCnt.Height = 0.263!
        Me.subChildrenCnt.HyperLink = Nothing
        Me.subChildrenCnt.Left = 2.839958!
        Me.subChildrenCnt.Name = "subChildrenCnt"
        Me.subChildrenCnt.Style = "font-size: 12pt; font-weight: bold"
        Me.subChildrenCnt.Text = "CHILDREN"
        Me.subChildrenCnt.Top = 0.07600022!
        Me.subChildrenCnt.Width = 0.918!
        '
        'SubTotal
        '
        Me.SubTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.SubTotal.DataField = "CumulativeTotal"
        Me.SubTotal.Height = 0.263!
        Me.SubTotal.Left = 6.355!
        Me.SubTotal.Name = "SubTotal"
        Me.SubTotal.OutputFormat = resources.GetString("SubTotal.OutputFormat")
        Me.SubTotal.Style = "font-size: 12pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.SubTotal.Text = "TOTAL"
        Me.SubTotal.Top = 0.07600001!
        Me.SubTotal.Width = 1.249!
        '
        'subFees
        '
        Me.subFees.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.subFees.DataField = "CumulativeFees"
        Me.subFees.Height = 0.263!
        Me.subFees.Left = 5.197!
        Me.subFees.Name = "subFees"
        Me.subFees.OutputFormat = resources.GetString("subFees.OutputFormat")
        Me.subFees.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: right; ddo-char-set" &
    ": 1"
        Me.subFees.Text = "LESS FEE"
        Me.subFees.Top = 0.07600024!
        Me.subFees.Width = 0.918!
        '
        'subSubTotal
        '
        Me.subSubTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.subSubTotal.DataField = "CumulativeSubTotal"
        Me.subSubTotal.Height = 0.263!
        Me.subSubTotal.Left = 3.758!
        Me.subSubTotal.Name = "subSubTotal"
        Me.subSubTotal.OutputFormat = resources.GetString("subSubTotal.OutputFormat")
        Me.subSubTotal.Style = "font-size: 12pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.subSubTotal.Text = "SUB TOTAL"
        Me.subSubTotal.Top = 0.07600025!
        Me.subSubTotal.Width = 1.356001!
        '
        'VoucherMonthYearHeader
        '
        Me.VoucherMonthYearHeader.DataField = "VoucherMonthYear"
        Me.VoucherMonthYearHeader.Height = 0.03108341!
        Me.VoucherMonthYearHeader.Name = "VoucherMonthYearHeader"
        '
        'VoucherMonthYearFooter
        '
        Me.VoucherMonthYearFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line8, Me.Line9, Me.Label44, Me.Label45, Me.Label46, Me.Label48, Me.Label49, Me.lblGtExpected, Me.lblGtRec, Me.lblGtLate, Me.Line10, Me.Label55, Me.lblgtFamily, Me.lblgtChildren, Me.Line12, Me.Line13, Me.Label50, Me.Label52, Me.Label53, Me.Label54, Me.Label56, Me.Label57, Me.lblGtTotal, Me.lblGtFees, Me.lblGtSubTotal, Me.TextBox9, Me.Label9})
        Me.VoucherMonthYearFooter.Height = 3.552667!
        Me.VoucherMonthYearFooter.Name = "VoucherMonthYearFooter"
        Me.VoucherMonthYearFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 0.01800013!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.615!
        Me.Line8.Width = 3.0!
        Me.Line8.X1 = 0.01800013!
        Me.Line8.X2 = 3.018!
        Me.Line8.Y1 = 0.615!
        Me.Line8.Y2 = 0.615!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 0.01800013!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.954!
        Me.Line9.Width = 3.0!
        Me.Line9.X1 = 0.01800013!
        Me.Line9.X2 = 3.018!
        Me.Line9.Y1 = 0.954!
        Me.Line9.Y2 = 0.954!
        '
        'Label44
        '
        Me.Label44.Height = 0.263!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0.1110001!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-size: 12pt; font-weight: bold"
        Me.Label44.Text = "Expected"
        Me.Label44.Top = 1.062!
        Me.Label44.Width = 1.303!
        '
        'Label45
        '
        Me.Label45.Height = 0.263!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0.1110001!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-size: 12pt; font-weight: bold"
        Me.Label45.Text = "Received/Processed"
        Me.Label45.Top = 1.416!
        Me.Label45.Width = 1.676!
        '
        'Label46
        '
        Me.Label46.Height = 0.263!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.1110001!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-size: 12pt; font-weight: bold"
        Me.Label46.Text = "Late not submitted"
        Me.Label46.Top = 1.759!
        Me.Label46.Width = 1.647!
        '
        'Label48
        '
        Me.Label48.Height = 0.263!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.1110001!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-size: 12pt; font-weight: bold"
        Me.Label48.Text = "SIGN-IN-SHEETS"
        Me.Label48.Top = 0.691!
        Me.Label48.Width = 1.647!
        '
        'Label49
        '
        Me.Label49.Height = 0.263!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 2.012!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-size: 12pt; font-weight: bold"
        Me.Label49.Text = "NUMBER"
        Me.Label49.Top = 0.691!
        Me.Label49.Width = 0.918!
        '
        'lblGtExpected
        '
        Me.lblGtExpected.Height = 0.263!
        Me.lblGtExpected.HyperLink = Nothing
        Me.lblGtExpected.Left = 1.955!
        Me.lblGtExpected.Name = "lblGtExpected"
        Me.lblGtExpected.Style = "font-size: 12pt; font-weight: bold"
        Me.lblGtExpected.Text = "Expected"
        Me.lblGtExpected.Top = 1.062!
        Me.lblGtExpected.Width = 0.975!
        '
        'lblGtRec
        '
        Me.lblGtRec.Height = 0.263!
        Me.lblGtRec.HyperLink = Nothing
        Me.lblGtRec.Left = 1.955!
        Me.lblGtRec.Name = "lblGtRec"
        Me.lblGtRec.Style = "font-size: 12pt; font-weight: bold"
        Me.lblGtRec.Text = "Received"
        Me.lblGtRec.Top = 1.416!
        Me.lblGtRec.Width = 0.975!
        '
        'lblGtLate
        '
        Me.lblGtLate.Height = 0.263!
        Me.lblGtLate.HyperLink = Nothing
        Me.lblGtLate.Left = 1.955!
        Me.lblGtLate.Name = "lblGtLate"
        Me.lblGtLate.Style = "font-size: 12pt; font-weight: bold"
        Me.lblGtLate.Text = "LateCount"
        Me.lblGtLate.Top = 1.759!
        Me.lblGtLate.Width = 0.975!
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 0.0!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 3.429!
        Me.Line10.Width = 7.650958!
        Me.Line10.X1 = 0.0!
        Me.Line10.X2 = 7.650958!
        Me.Line10.Y1 = 3.429!
        Me.Line10.Y2 = 3.429!
        '
        'Label55
        '
        Me.Label55.Height = 0.263!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.1399583!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-size: 12pt; font-weight: bold"
        Me.Label55.Text = "GRAND TOTAL"
        Me.Label55.Top = 3.229!
        Me.Label55.Width = 1.647!
        '
        'lblgtFamily
        '
        Me.lblgtFamily.Height = 0.263!
        Me.lblgtFamily.HyperLink = Nothing
        Me.lblgtFamily.Left = 1.833958!
        Me.lblgtFamily.Name = "lblgtFamily"
        Me.lblgtFamily.Style = "font-size: 12pt; font-weight: bold"
        Me.lblgtFamily.Text = "FAMILIES"
        Me.lblgtFamily.Top = 3.229!
        Me.lblgtFamily.Width = 0.918!
        '
        'lblgtChildren
        '
        Me.lblgtChildren.Height = 0.263!
        Me.lblgtChildren.HyperLink = Nothing
        Me.lblgtChildren.Left = 2.839958!
        Me.lblgtChildren.Name = "lblgtChildren"
        Me.lblgtChildren.Style = "font-size: 12pt; font-weight: bold"
        Me.lblgtChildren.Text = "CHILDREN"
        Me.lblgtChildren.Top = 3.229!
        Me.lblgtChildren.Width = 0.918!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 0.0!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 2.616!
        Me.Line12.Width = 7.603999!
        Me.Line12.X1 = 0.0!
        Me.Line12.X2 = 7.603999!
        Me.Line12.Y1 = 2.616!
        Me.Line12.Y2 = 2.616!
        '
        'Line13
        '
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 0.0!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 3.038!
        Me.Line13.Width = 7.603999!
        Me.Line13.X1 = 0.0!
        Me.Line13.X2 = 7.603999!
        Me.Line13.Y1 = 3.038!
        Me.Line13.Y2 = 3.038!
        '
        'Label50
        '
        Me.Label50.Height = 0.263!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.09299994!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-size: 12pt; font-weight: bold"
        Me.Label50.Text = "TYPE OF CARE"
        Me.Label50.Top = 2.692!
        Me.Label50.Width = 1.647!
        '
        'Label52
        '
        Me.Label52.Height = 0.263!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 1.833958!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-size: 12pt; font-weight: bold"
        Me.Label52.Text = "FAMILIES"
        Me.Label52.Top = 2.692!
        Me.Label52.Width = 0.918!
        '
        'Label53
        '
        Me.Label53.Height = 0.263!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 2.839958!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-size: 12pt; font-weight: bold"
        Me.Label53.Text = "CHILDREN"
        Me.Label53.Top = 2.692!
        Me.Label53.Width = 0.918!
        '
        'Label54
        '
        Me.Label54.Height = 0.263!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 5.27!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label54.Text = "LESS FEE"
        Me.Label54.Top = 2.692!
        Me.Label54.Width = 0.918!
        '
        'Label56
        '
        Me.Label56.Height = 0.263!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 6.355!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label56.Text = "TOTAL"
        Me.Label56.Top = 2.692!
        Me.Label56.Width = 1.249!
        '
        'Label57
        '
        Me.Label57.Height = 0.263!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 3.758!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label57.Text = "SUB TOTAL"
        Me.Label57.Top = 2.692!
        Me.Label57.Width = 1.356001!
        '
        'lblGtTotal
        '
        Me.lblGtTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.lblGtTotal.Height = 0.263!
        Me.lblGtTotal.Left = 6.355!
        Me.lblGtTotal.Name = "lblGtTotal"
        Me.lblGtTotal.OutputFormat = resources.GetString("lblGtTotal.OutputFormat")
        Me.lblGtTotal.Style = "font-size: 12pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.lblGtTotal.Text = "TOTAL"
        Me.lblGtTotal.Top = 3.229!
        Me.lblGtTotal.Width = 1.249!
        '
        'lblGtFees
        '
        Me.lblGtFees.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.lblGtFees.Height = 0.263!
        Me.lblGtFees.Left = 5.27!
        Me.lblGtFees.Name = "lblGtFees"
        Me.lblGtFees.OutputFormat = resources.GetString("lblGtFees.OutputFormat")
        Me.lblGtFees.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: right; ddo-char-set" &
    ": 1"
        Me.lblGtFees.Text = "LESS FEE"
        Me.lblGtFees.Top = 3.229!
        Me.lblGtFees.Width = 0.918!
        '
        'lblGtSubTotal
        '
        Me.lblGtSubTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.lblGtSubTotal.Height = 0.263!
        Me.lblGtSubTotal.Left = 3.758!
        Me.lblGtSubTotal.Name = "lblGtSubTotal"
        Me.lblGtSubTotal.OutputFormat = resources.GetString("lblGtSubTotal.OutputFormat")
        Me.lblGtSubTotal.Style = "font-size: 12pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.lblGtSubTotal.Text = "SUB TOTAL"
        Me.lblGtSubTotal.Top = 3.229!
        Me.lblGtSubTotal.Width = 1.356001!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "VoucherMonthYear"
        Me.TextBox9.Height = 0.263!
        Me.TextBox9.Left = 3.315!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-size: 12pt; font-weight: bold"
        Me.TextBox9.Text = "VoucherMonthYear"
        Me.TextBox9.Top = 0.145!
        Me.TextBox9.Width = 2.28!
        '
        'Label9
        '
        Me.Label9.Height = 0.263!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.012!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 12pt; font-weight: bold"
        Me.Label9.Text = "MONTH OF:"
        Me.Label9.Top = 0.145!
        Me.Label9.Width = 1.303!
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
        'ProgramCodeHeader
        '
        Me.ProgramCodeHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Line3, Me.Label3, Me.Label5, Me.Label7, Me.Label8, Me.lblExpected, Me.lblRec, Me.lblLate, Me.Line4, Me.Line5, Me.Label13, Me.Label17, Me.Label14, Me.Label18, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label15, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label34, Me.TextBox1, Me.Label2, Me.TextBox2, Me.Label16, Me.txtTotal_PaymentSource, Me.txtFees_CB, Me.txtSubtotal_CB, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.Label6, Me.TextBox11, Me.Label4})
        Me.ProgramCodeHeader.DataField = "ProgramCode"
        Me.ProgramCodeHeader.Height = 5.127!
        Me.ProgramCodeHeader.Name = "ProgramCodeHeader"
        '
        'ProgramCodeFooter
        '
        Me.ProgramCodeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line6, Me.Line7, Me.Label24, Me.subFamilyCnt, Me.subChildrenCnt, Me.SubTotal, Me.subFees, Me.subSubTotal})
        Me.ProgramCodeFooter.Height = 0.4740833!
        Me.ProgramCodeFooter.Name = "ProgramCodeFooter"
        Me.ProgramCodeFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "MethodOfPayment"
        Me.TextBox11.Height = 0.263!
        Me.TextBox11.Left = 3.917!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "font-size: 12pt; font-weight: bold"
        Me.TextBox11.Text = "MethodOfPayment"
        Me.TextBox11.Top = 0.89!
        Me.TextBox11.Width = 3.079!
        '
        'Label4
        '
        Me.Label4.Height = 0.263!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.2!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 12pt; font-weight: bold"
        Me.Label4.Text = "Method of Payment:"
        Me.Label4.Top = 0.89!
        Me.Label4.Width = 1.699!
        '
        'PaymentInvoice_Voucher_MonthlyAmountPaidReport
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.4!
        Me.PageSettings.Margins.Right = 0.4!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.697917!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.VoucherMonthYearHeader)
        Me.Sections.Add(Me.SpecialistIDHeader)
        Me.Sections.Add(Me.ProgramCodeHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ProgramCodeFooter)
        Me.Sections.Add(Me.UserIDFooter)
        Me.Sections.Add(Me.VoucherMonthYearFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" &
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblExpected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal_PaymentSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFees_CB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubtotal_CB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.subFamilyCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.subChildrenCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.subFees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.subSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGtExpected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGtRec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGtLate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblgtFamily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblgtChildren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGtFees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGtSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents SpecialistIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents UserIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPageNumber As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblExpected As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblRec As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblLate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents VoucherMonthYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents VoucherMonthYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblGtExpected As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblGtRec As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblGtLate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblgtFamily As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblgtChildren As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTotal_PaymentSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFees_CB As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubtotal_CB As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblGtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblGtFees As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblGtSubTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents subFamilyCnt As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents subChildrenCnt As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents SubTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents subFees As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents subSubTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProgramCodeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramCodeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
