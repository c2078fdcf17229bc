<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PaymentInvoice_Voucher_ChildCareInvoiceReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PaymentInvoice_Voucher_ChildCareInvoiceReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtTechnician = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubtotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFees = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.txtAgencySignature = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtVoucherMonthYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPayeeName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTaxID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderTypeAndID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtSubtotal_Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal_Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildCount_Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFees_Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLabel_Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentSourceHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PaymentSourceFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtChildCount_PaymentSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal_PaymentSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFees_PaymentSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubtotal_PaymentSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTechnician, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubtotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencySignature, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherMonthYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPayeeName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaxID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderTypeAndID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubtotal_Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal_Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildCount_Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFees_Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLabel_Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportTitleSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildCount_PaymentSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal_PaymentSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFees_PaymentSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubtotal_PaymentSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label2
        '
        Me.Label2.Height = 0.2829999!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 15.75pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.Label2.Text = "EARLY CARE AND EDUCATION PROGRAMS"
        Me.Label2.Top = 0.543!
        Me.Label2.Width = 7.5!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.26!
        Me.txtAgencyName.Left = 0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "font-size: 16pt; font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.283!
        Me.txtAgencyName.Width = 7.5!
        '
        'Label1
        '
        Me.Label1.Height = 0.2829999!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 18pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.Label1.Text = "CHILD CARE INVOICE"
        Me.Label1.Top = 0!
        Me.Label1.Width = 7.5!
        '
        'Shape1
        '
        Me.Shape1.Height = 0.826!
        Me.Shape1.Left = 0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 0!
        Me.Shape1.Width = 7.5!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTechnician, Me.txtSubtotal, Me.txtFees, Me.txtTotal, Me.txtChildCount})
        Me.Detail.Height = 0.25!
        Me.Detail.Name = "Detail"
        '
        'txtTechnician
        '
        Me.txtTechnician.DataField = "Technician"
        Me.txtTechnician.Height = 0.2!
        Me.txtTechnician.Left = 1.833!
        Me.txtTechnician.Name = "txtTechnician"
        Me.txtTechnician.Style = "text-align: center"
        Me.txtTechnician.Text = "Technician"
        Me.txtTechnician.Top = 0!
        Me.txtTechnician.Width = 1.167!
        '
        'txtSubtotal
        '
        Me.txtSubtotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtSubtotal.DataField = "Subtotal"
        Me.txtSubtotal.Height = 0.2!
        Me.txtSubtotal.Left = 3.0!
        Me.txtSubtotal.Name = "txtSubtotal"
        Me.txtSubtotal.OutputFormat = resources.GetString("txtSubtotal.OutputFormat")
        Me.txtSubtotal.Style = "text-align: right"
        Me.txtSubtotal.Text = "Subtotal"
        Me.txtSubtotal.Top = 0!
        Me.txtSubtotal.Width = 1.151!
        '
        'txtFees
        '
        Me.txtFees.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFees.DataField = "Fees"
        Me.txtFees.Height = 0.2!
        Me.txtFees.Left = 4.151!
        Me.txtFees.Name = "txtFees"
        Me.txtFees.OutputFormat = resources.GetString("txtFees.OutputFormat")
        Me.txtFees.Style = "text-align: right"
        Me.txtFees.Text = "Fees"
        Me.txtFees.Top = 0!
        Me.txtFees.Width = 1.167!
        '
        'txtTotal
        '
        Me.txtTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtTotal.DataField = "Total"
        Me.txtTotal.Height = 0.2!
        Me.txtTotal.Left = 5.318!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.OutputFormat = resources.GetString("txtTotal.OutputFormat")
        Me.txtTotal.Style = "text-align: right"
        Me.txtTotal.Text = "Total"
        Me.txtTotal.Top = 0!
        Me.txtTotal.Width = 1.369!
        '
        'txtChildCount
        '
        Me.txtChildCount.DataField = "ChildCount"
        Me.txtChildCount.Height = 0.2!
        Me.txtChildCount.Left = 6.687!
        Me.txtChildCount.Name = "txtChildCount"
        Me.txtChildCount.Style = "text-align: center"
        Me.txtChildCount.Text = "ChildCount"
        Me.txtChildCount.Top = 0!
        Me.txtChildCount.Width = 0.8130002!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAgencySignature, Me.ReportInfo1, Me.Label14, Me.Label15, Me.Line2, Me.Line1})
        Me.PageFooter.Height = 1.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtAgencySignature
        '
        Me.txtAgencySignature.Height = 0.281!
        Me.txtAgencySignature.ImageData = Nothing
        Me.txtAgencySignature.Left = 1.058!
        Me.txtAgencySignature.Name = "txtAgencySignature"
        Me.txtAgencySignature.Top = 0!
        Me.txtAgencySignature.Width = 2.942!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{RunDateTime:MMMM d, yyyy}"
        Me.ReportInfo1.Height = 0.1979167!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-style: italic; font-weight: bold"
        Me.ReportInfo1.Top = 0.7500001!
        Me.ReportInfo1.Width = 3.24!
        '
        'Label14
        '
        Me.Label14.Height = 0.1979167!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-style: italic; font-weight: bold"
        Me.Label14.Text = "Approved by"
        Me.Label14.Top = 0.083!
        Me.Label14.Width = 1.0!
        '
        'Label15
        '
        Me.Label15.Height = 0.1979167!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 1.115!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-style: italic; font-weight: bold"
        Me.Label15.Text = "Assigned Designee"
        Me.Label15.Top = 0.339!
        Me.Label15.Width = 1.646!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.7500001!
        Me.Line2.Width = 7.5!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 7.5!
        Me.Line2.Y1 = 0.7500001!
        Me.Line2.Y2 = 0.7500001!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 1.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.281!
        Me.Line1.Width = 3.0!
        Me.Line1.X1 = 1.0!
        Me.Line1.X2 = 4.0!
        Me.Line1.Y1 = 0.281!
        Me.Line1.Y2 = 0.281!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtVoucherMonthYear, Me.Label5, Me.Label3, Me.txtProviderName, Me.txtPayeeName, Me.txtTaxID, Me.Label4, Me.Label6, Me.txtProviderAPID, Me.txtProviderTypeAndID, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Shape2})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 1.615!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'txtVoucherMonthYear
        '
        Me.txtVoucherMonthYear.DataField = "VoucherMonthYear"
        Me.txtVoucherMonthYear.Height = 0.1979167!
        Me.txtVoucherMonthYear.Left = 1.677!
        Me.txtVoucherMonthYear.Name = "txtVoucherMonthYear"
        Me.txtVoucherMonthYear.Style = "font-size: 12pt; font-weight: normal; ddo-char-set: 1"
        Me.txtVoucherMonthYear.Text = "VoucherMonthYear"
        Me.txtVoucherMonthYear.Top = 0!
        Me.txtVoucherMonthYear.Width = 1.906!
        '
        'Label5
        '
        Me.Label5.Height = 0.2!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 12pt; font-weight: bold"
        Me.Label5.Text = "MONTH OF:"
        Me.Label5.Top = 0!
        Me.Label5.Width = 1.0!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 12pt; font-weight: bold"
        Me.Label3.Text = "NAME:"
        Me.Label3.Top = 0.2649999!
        Me.Label3.Width = 1.0!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1979167!
        Me.txtProviderName.Left = 1.677!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "font-size: 12pt; font-weight: normal; ddo-char-set: 1"
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.465!
        Me.txtProviderName.Width = 5.76!
        '
        'txtPayeeName
        '
        Me.txtPayeeName.DataField = "PayeeName"
        Me.txtPayeeName.Height = 0.1979167!
        Me.txtPayeeName.Left = 1.677!
        Me.txtPayeeName.Name = "txtPayeeName"
        Me.txtPayeeName.Style = "font-size: 12pt; font-weight: normal; ddo-char-set: 1"
        Me.txtPayeeName.Text = "PayeeName"
        Me.txtPayeeName.Top = 0.267!
        Me.txtPayeeName.Width = 5.76!
        '
        'txtTaxID
        '
        Me.txtTaxID.DataField = "TaxID"
        Me.txtTaxID.Height = 0.1979167!
        Me.txtTaxID.Left = 1.677!
        Me.txtTaxID.Name = "txtTaxID"
        Me.txtTaxID.Style = "font-size: 12pt; font-weight: normal"
        Me.txtTaxID.Text = "TaxID"
        Me.txtTaxID.Top = 0.7410001!
        Me.txtTaxID.Width = 1.906!
        '
        'Label4
        '
        Me.Label4.Height = 0.2!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 12pt; font-weight: bold"
        Me.Label4.Text = "FEDERAL ID#/SS#:"
        Me.Label4.Top = 0.739!
        Me.Label4.Width = 1.604!
        '
        'Label6
        '
        Me.Label6.Height = 0.2!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.985!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 12pt; font-weight: bold"
        Me.Label6.Text = "VENDOR #:"
        Me.Label6.Top = 1.028!
        Me.Label6.Width = 1.0!
        '
        'txtProviderAPID
        '
        Me.txtProviderAPID.DataField = "ProviderAPID"
        Me.txtProviderAPID.Height = 0.1979167!
        Me.txtProviderAPID.Left = 6.068!
        Me.txtProviderAPID.Name = "txtProviderAPID"
        Me.txtProviderAPID.Style = "font-size: 12pt; font-weight: normal"
        Me.txtProviderAPID.Text = "ProviderAPID"
        Me.txtProviderAPID.Top = 1.03!
        Me.txtProviderAPID.Width = 1.156!
        '
        'txtProviderTypeAndID
        '
        Me.txtProviderTypeAndID.DataField = "ProviderTypeAndID"
        Me.txtProviderTypeAndID.Height = 0.1979167!
        Me.txtProviderTypeAndID.Left = 6.068!
        Me.txtProviderTypeAndID.Name = "txtProviderTypeAndID"
        Me.txtProviderTypeAndID.Style = "font-size: 12pt; font-weight: normal"
        Me.txtProviderTypeAndID.Text = "ProviderTypeAndID"
        Me.txtProviderTypeAndID.Top = 0.7410001!
        Me.txtProviderTypeAndID.Width = 1.208!
        '
        'Label7
        '
        Me.Label7.Height = 0.2!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.985!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 12pt; font-weight: bold"
        Me.Label7.Text = "CONTACT #:"
        Me.Label7.Top = 0.739!
        Me.Label7.Width = 1.083!
        '
        'Label8
        '
        Me.Label8.Height = 0.1979167!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 12pt; font-style: italic; font-weight: bold; ddo-char-set: 0"
        Me.Label8.Text = "PAYMENT SOURCE"
        Me.Label8.Top = 1.417!
        Me.Label8.Width = 1.833!
        '
        'Label9
        '
        Me.Label9.Height = 0.1979167!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.833!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 12pt; font-style: italic; font-weight: bold; ddo-char-set: 0"
        Me.Label9.Text = "Technician"
        Me.Label9.Top = 1.417!
        Me.Label9.Width = 1.167!
        '
        'Label10
        '
        Me.Label10.Height = 0.198!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 3.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 12pt; font-style: italic; font-weight: bold; text-align: center; ddo-" & _
    "char-set: 0"
        Me.Label10.Text = "Sub-Total"
        Me.Label10.Top = 1.417!
        Me.Label10.Width = 1.151!
        '
        'Label11
        '
        Me.Label11.Height = 0.198!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.151!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 12pt; font-style: italic; font-weight: bold; text-align: center; ddo-" & _
    "char-set: 0"
        Me.Label11.Text = "Less Fees"
        Me.Label11.Top = 1.417!
        Me.Label11.Width = 1.167!
        '
        'Label12
        '
        Me.Label12.Height = 0.198!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.318!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 12pt; font-style: italic; font-weight: bold; text-align: center; ddo-" & _
    "char-set: 0"
        Me.Label12.Text = "TOTAL"
        Me.Label12.Top = 1.417!
        Me.Label12.Width = 1.369!
        '
        'Label13
        '
        Me.Label13.Height = 0.1979167!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 6.687!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 12pt; font-style: italic; font-weight: bold; ddo-char-set: 0"
        Me.Label13.Text = "Children"
        Me.Label13.Top = 1.417!
        Me.Label13.Width = 0.8129997!
        '
        'Shape2
        '
        Me.Shape2.Height = 0.313!
        Me.Shape2.Left = 0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Top = 1.302!
        Me.Shape2.Width = 7.5!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape4, Me.txtSubtotal_Total, Me.txtTotal_Total, Me.txtChildCount_Total, Me.txtFees_Total, Me.txtLabel_Total})
        Me.ProviderIDFooter.Height = 0.26!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        Me.ProviderIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Shape4
        '
        Me.Shape4.Height = 0.26!
        Me.Shape4.Left = 0!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 0!
        Me.Shape4.Width = 7.5!
        '
        'txtSubtotal_Total
        '
        Me.txtSubtotal_Total.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtSubtotal_Total.DataField = "Subtotal"
        Me.txtSubtotal_Total.Height = 0.26!
        Me.txtSubtotal_Total.Left = 3.0!
        Me.txtSubtotal_Total.Name = "txtSubtotal_Total"
        Me.txtSubtotal_Total.OutputFormat = resources.GetString("txtSubtotal_Total.OutputFormat")
        Me.txtSubtotal_Total.Style = "font-size: 14pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.txtSubtotal_Total.SummaryGroup = "ProviderIDHeader"
        Me.txtSubtotal_Total.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtSubtotal_Total.Text = "Subtotal"
        Me.txtSubtotal_Total.Top = 0!
        Me.txtSubtotal_Total.Width = 1.151!
        '
        'txtTotal_Total
        '
        Me.txtTotal_Total.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtTotal_Total.DataField = "Total"
        Me.txtTotal_Total.Height = 0.26!
        Me.txtTotal_Total.Left = 5.318!
        Me.txtTotal_Total.Name = "txtTotal_Total"
        Me.txtTotal_Total.OutputFormat = resources.GetString("txtTotal_Total.OutputFormat")
        Me.txtTotal_Total.Style = "font-size: 14pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.txtTotal_Total.SummaryGroup = "ProviderIDHeader"
        Me.txtTotal_Total.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal_Total.Text = "Total"
        Me.txtTotal_Total.Top = 0!
        Me.txtTotal_Total.Width = 1.369!
        '
        'txtChildCount_Total
        '
        Me.txtChildCount_Total.DataField = "ChildCount"
        Me.txtChildCount_Total.Height = 0.26!
        Me.txtChildCount_Total.Left = 6.687!
        Me.txtChildCount_Total.Name = "txtChildCount_Total"
        Me.txtChildCount_Total.Style = "font-size: 14pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.txtChildCount_Total.SummaryGroup = "ProviderIDHeader"
        Me.txtChildCount_Total.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtChildCount_Total.Text = "ChildCount"
        Me.txtChildCount_Total.Top = 0!
        Me.txtChildCount_Total.Width = 0.8130002!
        '
        'txtFees_Total
        '
        Me.txtFees_Total.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFees_Total.DataField = "Fees"
        Me.txtFees_Total.Height = 0.26!
        Me.txtFees_Total.Left = 4.151!
        Me.txtFees_Total.Name = "txtFees_Total"
        Me.txtFees_Total.OutputFormat = resources.GetString("txtFees_Total.OutputFormat")
        Me.txtFees_Total.Style = "font-size: 14pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.txtFees_Total.SummaryGroup = "ProviderIDHeader"
        Me.txtFees_Total.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtFees_Total.Text = "Fees"
        Me.txtFees_Total.Top = 0!
        Me.txtFees_Total.Width = 1.167!
        '
        'txtLabel_Total
        '
        Me.txtLabel_Total.Height = 0.26!
        Me.txtLabel_Total.Left = 0!
        Me.txtLabel_Total.Name = "txtLabel_Total"
        Me.txtLabel_Total.Style = "font-size: 14pt; font-style: italic; font-weight: bold; text-align: left; ddo-cha" & _
    "r-set: 1"
        Me.txtLabel_Total.Text = "TOTAL PROVIDER PAYMENT"
        Me.txtLabel_Total.Top = 0!
        Me.txtLabel_Total.Width = 3.0!
        '
        'VoucherMonthYearHeader
        '
        Me.VoucherMonthYearHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.txtAgencyName, Me.Label1, Me.Shape1})
        Me.VoucherMonthYearHeader.DataField = "VoucherMonthYear"
        Me.VoucherMonthYearHeader.Height = 1.042667!
        Me.VoucherMonthYearHeader.Name = "VoucherMonthYearHeader"
        Me.VoucherMonthYearHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'VoucherMonthYearFooter
        '
        Me.VoucherMonthYearFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox9, Me.Label19, Me.TextBox1, Me.Label20, Me.TextBox2, Me.Label21, Me.TextBox3, Me.Label22, Me.txtReportTitleSummary, Me.Label16, Me.LogoImage, Me.TextBox4, Me.TextBox5, Me.TextBox6})
        Me.VoucherMonthYearFooter.Height = 3.308334!
        Me.VoucherMonthYearFooter.Name = "VoucherMonthYearFooter"
        Me.VoucherMonthYearFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.BeforeAfter
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "VoucherMonthYear"
        Me.TextBox9.Height = 0.263!
        Me.TextBox9.Left = 1.903!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-size: 12pt; font-weight: bold"
        Me.TextBox9.Text = "VoucherMonthYear"
        Me.TextBox9.Top = 1.934!
        Me.TextBox9.Width = 1.397!
        '
        'Label19
        '
        Me.Label19.Height = 0.263!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.196!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 12pt; font-weight: bold"
        Me.Label19.Text = "Month of Payment:"
        Me.Label19.Top = 1.934!
        Me.Label19.Width = 1.707!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProviderCount"
        Me.TextBox1.Height = 0.263!
        Me.TextBox1.Left = 6.071!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-size: 12pt; font-weight: bold"
        Me.TextBox1.Text = "TotalProviderCount"
        Me.TextBox1.Top = 1.951!
        Me.TextBox1.Width = 1.304!
        '
        'Label20
        '
        Me.Label20.Height = 0.263!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 4.151!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 12pt; font-weight: bold"
        Me.Label20.Text = "Number of Providers:"
        Me.Label20.Top = 1.951!
        Me.Label20.Width = 1.852!
        '
        'TextBox2
        '
        Me.TextBox2.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox2.DataField = "Total"
        Me.TextBox2.Height = 0.263!
        Me.TextBox2.Left = 6.071!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "font-size: 12pt; font-weight: bold"
        Me.TextBox2.SummaryGroup = "VoucherMonthYearHeader"
        Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox2.Text = "TotalProviderAmount"
        Me.TextBox2.Top = 2.379!
        Me.TextBox2.Width = 1.304!
        '
        'Label21
        '
        Me.Label21.Height = 0.263!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 4.151!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-size: 12pt; font-weight: bold"
        Me.Label21.Text = "Provider Total:"
        Me.Label21.Top = 2.379!
        Me.Label21.Width = 1.46!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "PaymentMethod"
        Me.TextBox3.Height = 0.263!
        Me.TextBox3.Left = 1.903!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-size: 12pt; font-weight: bold"
        Me.TextBox3.Text = "PaymentMethod"
        Me.TextBox3.Top = 2.379!
        Me.TextBox3.Width = 1.397001!
        '
        'Label22
        '
        Me.Label22.Height = 0.263!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.196!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-size: 12pt; font-weight: bold"
        Me.Label22.Text = "Payment Method:"
        Me.Label22.Top = 2.379!
        Me.Label22.Width = 1.707!
        '
        'txtReportTitleSummary
        '
        Me.txtReportTitleSummary.Height = 0.284!
        Me.txtReportTitleSummary.Left = 0.08000001!
        Me.txtReportTitleSummary.Name = "txtReportTitleSummary"
        Me.txtReportTitleSummary.Style = "font-size: 15.75pt; font-weight: bold; text-align: center"
        Me.txtReportTitleSummary.Text = "CHILD CARE INVOICE SUMMARY"
        Me.txtReportTitleSummary.Top = 1.167!
        Me.txtReportTitleSummary.Width = 7.357!
        '
        'Label16
        '
        Me.Label16.DataField = "AgencyName"
        Me.Label16.Height = 0.334!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 4.543!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: center; ddo-char-se" & _
    "t: 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Agency Name"
        Me.Label16.Top = 0!
        Me.Label16.Width = 2.957!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.969!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 0!
        Me.LogoImage.Width = 2.012!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "MailAddress1"
        Me.TextBox4.Height = 0.1982501!
        Me.TextBox4.Left = 4.543!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" & _
    "-align: center; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "MailAddress1"
        Me.TextBox4.Top = 0.334!
        Me.TextBox4.Width = 2.957001!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "MailAgencyCSZ"
        Me.TextBox5.Height = 0.18725!
        Me.TextBox5.Left = 4.543!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" & _
    "-align: center; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "MailAgencyCSZ"
        Me.TextBox5.Top = 0.5320001!
        Me.TextBox5.Width = 2.957001!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "AgencyPhonesFormatted"
        Me.TextBox6.Height = 0.2080002!
        Me.TextBox6.Left = 4.543!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; text" & _
    "-align: center; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "AgencyPhone"
        Me.TextBox6.Top = 0.719!
        Me.TextBox6.Width = 2.957001!
        '
        'PaymentSourceHeader
        '
        Me.PaymentSourceHeader.DataField = "PaymentSource"
        Me.PaymentSourceHeader.Height = 0.0!
        Me.PaymentSourceHeader.Name = "PaymentSourceHeader"
        '
        'PaymentSourceFooter
        '
        Me.PaymentSourceFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildCount_PaymentSource, Me.txtTotal_PaymentSource, Me.txtFees_PaymentSource, Me.txtSubtotal_PaymentSource, Me.txtPaymentSource, Me.Shape3})
        Me.PaymentSourceFooter.Height = 0.34375!
        Me.PaymentSourceFooter.Name = "PaymentSourceFooter"
        '
        'txtChildCount_PaymentSource
        '
        Me.txtChildCount_PaymentSource.DataField = "ChildCount"
        Me.txtChildCount_PaymentSource.Height = 0.2!
        Me.txtChildCount_PaymentSource.Left = 6.687!
        Me.txtChildCount_PaymentSource.Name = "txtChildCount_PaymentSource"
        Me.txtChildCount_PaymentSource.Style = "font-size: 12pt; font-weight: bold; text-align: center"
        Me.txtChildCount_PaymentSource.SummaryGroup = "PaymentSourceHeader"
        Me.txtChildCount_PaymentSource.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtChildCount_PaymentSource.Text = "ChildCount"
        Me.txtChildCount_PaymentSource.Top = 0!
        Me.txtChildCount_PaymentSource.Width = 0.8130002!
        '
        'txtTotal_PaymentSource
        '
        Me.txtTotal_PaymentSource.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtTotal_PaymentSource.DataField = "Total"
        Me.txtTotal_PaymentSource.Height = 0.2!
        Me.txtTotal_PaymentSource.Left = 5.318!
        Me.txtTotal_PaymentSource.Name = "txtTotal_PaymentSource"
        Me.txtTotal_PaymentSource.OutputFormat = resources.GetString("txtTotal_PaymentSource.OutputFormat")
        Me.txtTotal_PaymentSource.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.txtTotal_PaymentSource.SummaryGroup = "PaymentSourceHeader"
        Me.txtTotal_PaymentSource.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal_PaymentSource.Text = "Total"
        Me.txtTotal_PaymentSource.Top = 0!
        Me.txtTotal_PaymentSource.Width = 1.369!
        '
        'txtFees_PaymentSource
        '
        Me.txtFees_PaymentSource.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFees_PaymentSource.DataField = "Fees"
        Me.txtFees_PaymentSource.Height = 0.2!
        Me.txtFees_PaymentSource.Left = 4.151!
        Me.txtFees_PaymentSource.Name = "txtFees_PaymentSource"
        Me.txtFees_PaymentSource.OutputFormat = resources.GetString("txtFees_PaymentSource.OutputFormat")
        Me.txtFees_PaymentSource.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.txtFees_PaymentSource.SummaryGroup = "PaymentSourceHeader"
        Me.txtFees_PaymentSource.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtFees_PaymentSource.Text = "Fees"
        Me.txtFees_PaymentSource.Top = 0!
        Me.txtFees_PaymentSource.Width = 1.167!
        '
        'txtSubtotal_PaymentSource
        '
        Me.txtSubtotal_PaymentSource.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtSubtotal_PaymentSource.DataField = "Subtotal"
        Me.txtSubtotal_PaymentSource.Height = 0.2!
        Me.txtSubtotal_PaymentSource.Left = 3.0!
        Me.txtSubtotal_PaymentSource.Name = "txtSubtotal_PaymentSource"
        Me.txtSubtotal_PaymentSource.OutputFormat = resources.GetString("txtSubtotal_PaymentSource.OutputFormat")
        Me.txtSubtotal_PaymentSource.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.txtSubtotal_PaymentSource.SummaryGroup = "PaymentSourceHeader"
        Me.txtSubtotal_PaymentSource.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtSubtotal_PaymentSource.Text = "Subtotal"
        Me.txtSubtotal_PaymentSource.Top = 0!
        Me.txtSubtotal_PaymentSource.Width = 1.151!
        '
        'txtPaymentSource
        '
        Me.txtPaymentSource.DataField = "PaymentSource"
        Me.txtPaymentSource.Height = 0.2!
        Me.txtPaymentSource.Left = 0!
        Me.txtPaymentSource.Name = "txtPaymentSource"
        Me.txtPaymentSource.Style = "font-size: 12pt; font-weight: bold; text-align: left"
        Me.txtPaymentSource.Text = "PaymentSource"
        Me.txtPaymentSource.Top = 0!
        Me.txtPaymentSource.Width = 3.0!
        '
        'Shape3
        '
        Me.Shape3.Height = 0.26!
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0!
        Me.Shape3.Width = 7.5!
        '
        'PaymentInvoice_Voucher_ChildCareInvoiceReport
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.50867!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.VoucherMonthYearHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.PaymentSourceHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PaymentSourceFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.VoucherMonthYearFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-sty" &
            "le: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTechnician, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubtotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencySignature, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherMonthYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayeeName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTaxID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderTypeAndID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubtotal_Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal_Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildCount_Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFees_Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLabel_Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReportTitleSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildCount_PaymentSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal_PaymentSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFees_PaymentSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubtotal_PaymentSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents VoucherMonthYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents VoucherMonthYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PaymentSourceHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PaymentSourceFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtVoucherMonthYear As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPayeeName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTaxID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderAPID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderTypeAndID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtTechnician As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubtotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFees As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtChildCount_Total As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal_Total As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFees_Total As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubtotal_Total As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLabel_Total As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtChildCount_PaymentSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal_PaymentSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFees_PaymentSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubtotal_PaymentSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPaymentSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents txtAgencySignature As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtReportTitleSummary As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
