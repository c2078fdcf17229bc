<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PaymentInvoice_Voucher_ChildCarePaymentListReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'Report overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PaymentInvoice_Voucher_ChildCarePaymentListReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.txtVoucherMonthYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtTechnician = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubtotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFees = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.txtPageNumber = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtTotal_PaymentSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFees_PaymentSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubtotal_PaymentSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbldate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.VoucherMonthYearHEader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SpecialistIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramCodeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtVoucherMonthYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTechnician, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubtotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal_PaymentSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFees_PaymentSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubtotal_PaymentSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbldate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'txtVoucherMonthYear
        '
        Me.txtVoucherMonthYear.DataField = "VoucherMonthYear"
        Me.txtVoucherMonthYear.Height = 0.262!
        Me.txtVoucherMonthYear.Left = 0.855!
        Me.txtVoucherMonthYear.Name = "txtVoucherMonthYear"
        Me.txtVoucherMonthYear.Style = "font-size: 12pt; font-weight: bold"
        Me.txtVoucherMonthYear.Text = "VoucherMonthYear"
        Me.txtVoucherMonthYear.Top = 0.0!
        Me.txtVoucherMonthYear.Width = 1.906!
        '
        'Label5
        '
        Me.Label5.Height = 0.262!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 12pt; font-weight: bold"
        Me.Label5.Text = "MONTH:"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 0.777!
        '
        'Label1
        '
        Me.Label1.Height = 0.2829999!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 18pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label1.Text = "CHILD CARE PAYMENT LIST"
        Me.Label1.Top = 0.363!
        Me.Label1.Width = 3.771!
        '
        'Label16
        '
        Me.Label16.Height = 0.263!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 6.015!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 12pt; font-weight: bold"
        Me.Label16.Text = "Tech #:"
        Me.Label16.Top = 0.383!
        Me.Label16.Width = 0.7410002!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.LineWeight = 3.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.7780001!
        Me.Line4.Width = 7.985001!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 7.985001!
        Me.Line4.Y1 = 0.7780001!
        Me.Line4.Y2 = 0.7780001!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.0!
        Me.Line5.LineWeight = 3.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 1.208!
        Me.Line5.Width = 7.985001!
        Me.Line5.X1 = 0.0!
        Me.Line5.X2 = 7.985001!
        Me.Line5.Y1 = 1.208!
        Me.Line5.Y2 = 1.208!
        '
        'Label13
        '
        Me.Label13.Height = 0.263!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.1400001!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 12pt; font-weight: bold"
        Me.Label13.Text = "PROVIDER #"
        Me.Label13.Top = 0.862!
        Me.Label13.Width = 1.269!
        '
        'Label17
        '
        Me.Label17.Height = 0.263!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 1.715!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-size: 12pt; font-weight: bold"
        Me.Label17.Text = "PROVIDER"
        Me.Label17.Top = 0.862!
        Me.Label17.Width = 2.515!
        '
        'Label20
        '
        Me.Label20.Height = 0.263!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 4.308!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 12pt; font-weight: bold"
        Me.Label20.Text = "HRS"
        Me.Label20.Top = 0.862!
        Me.Label20.Width = 0.533!
        '
        'Label21
        '
        Me.Label21.Height = 0.263!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 6.015001!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label21.Text = "FEES"
        Me.Label21.Top = 0.8620001!
        Me.Label21.Width = 0.869!
        '
        'Label22
        '
        Me.Label22.Height = 0.263!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 6.974!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label22.Text = "TOTAL"
        Me.Label22.Top = 0.8620001!
        Me.Label22.Width = 0.918!
        '
        'Label23
        '
        Me.Label23.Height = 0.263!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 4.864!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label23.Text = "SUB TOTAL"
        Me.Label23.Top = 0.8620001!
        Me.Label23.Width = 0.9810004!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTechnician, Me.txtSubtotal, Me.txtFees, Me.txtTotal, Me.TextBox1, Me.Label8})
        Me.Detail.Height = 0.232!
        Me.Detail.Name = "Detail"
        '
        'txtTechnician
        '
        Me.txtTechnician.DataField = "ChildName"
        Me.txtTechnician.Height = 0.2!
        Me.txtTechnician.Left = 2.362!
        Me.txtTechnician.Name = "txtTechnician"
        Me.txtTechnician.Style = "text-align: left"
        Me.txtTechnician.Text = "ChildName"
        Me.txtTechnician.Top = 0.0!
        Me.txtTechnician.Width = 1.868!
        '
        'txtSubtotal
        '
        Me.txtSubtotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtSubtotal.DataField = "Subtotal"
        Me.txtSubtotal.Height = 0.2!
        Me.txtSubtotal.Left = 4.864!
        Me.txtSubtotal.Name = "txtSubtotal"
        Me.txtSubtotal.OutputFormat = resources.GetString("txtSubtotal.OutputFormat")
        Me.txtSubtotal.Style = "text-align: right"
        Me.txtSubtotal.Text = "Subtotal"
        Me.txtSubtotal.Top = 0.0!
        Me.txtSubtotal.Width = 1.033!
        '
        'txtFees
        '
        Me.txtFees.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFees.DataField = "Fees"
        Me.txtFees.Height = 0.2!
        Me.txtFees.Left = 6.015!
        Me.txtFees.Name = "txtFees"
        Me.txtFees.OutputFormat = resources.GetString("txtFees.OutputFormat")
        Me.txtFees.Style = "text-align: right"
        Me.txtFees.Text = "Fees"
        Me.txtFees.Top = 0.0!
        Me.txtFees.Width = 0.8690007!
        '
        'txtTotal
        '
        Me.txtTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtTotal.DataField = "Total"
        Me.txtTotal.Height = 0.2!
        Me.txtTotal.Left = 7.12!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.OutputFormat = resources.GetString("txtTotal.OutputFormat")
        Me.txtTotal.Style = "text-align: right"
        Me.txtTotal.Text = "Total"
        Me.txtTotal.Top = 0.0!
        Me.txtTotal.Width = 0.865!
        '
        'TextBox1
        '
        Me.TextBox1.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox1.DataField = "Hours"
        Me.TextBox1.Height = 0.2!
        Me.TextBox1.Left = 4.308!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "text-align: left"
        Me.TextBox1.Text = "Hours"
        Me.TextBox1.Top = 0.032!
        Me.TextBox1.Width = 0.533!
        '
        'Label8
        '
        Me.Label8.DataField = "ChildID"
        Me.Label8.Height = 0.2!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.715!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 10pt; font-weight: normal; ddo-char-set: 1"
        Me.Label8.Text = "ChildID"
        Me.Label8.Top = 0.0!
        Me.Label8.Width = 0.6470002!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.txtPageNumber, Me.Line2})
        Me.PageFooter.Height = 0.4583333!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{RunDateTime:MMMM d, yyyy}"
        Me.ReportInfo1.Height = 0.1979167!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-style: italic; font-weight: bold"
        Me.ReportInfo1.Top = 0.188!
        Me.ReportInfo1.Width = 3.24!
        '
        'txtPageNumber
        '
        Me.txtPageNumber.FormatString = "Page {PageNumber} of {PageCount}"
        Me.txtPageNumber.Height = 0.2!
        Me.txtPageNumber.Left = 4.287!
        Me.txtPageNumber.Name = "txtPageNumber"
        Me.txtPageNumber.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : : : : : : : : : : Times New Roman; color: Black; font-size: 10pt; font-style: italic; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.txtPageNumber.Top = 0.188!
        Me.txtPageNumber.Width = 3.563!
        '
        'Line2
        '
        Me.Line2.Height = 7.450581E-09!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.11!
        Me.Line2.Width = 7.892!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.892!
        Me.Line2.Y1 = 0.11!
        Me.Line2.Y2 = 0.11!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label3})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.3247777!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'Label2
        '
        Me.Label2.DataField = "ProviderID"
        Me.Label2.Height = 0.263!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.21!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 12pt; font-weight: bold"
        Me.Label2.Text = "ProviderID"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 1.199!
        '
        'Label3
        '
        Me.Label3.DataField = "ProviderName"
        Me.Label3.Height = 0.263!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.715!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 12pt; font-weight: bold"
        Me.Label3.Text = "ProviderName"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 6.177!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTotal_PaymentSource, Me.txtFees_PaymentSource, Me.txtSubtotal_PaymentSource, Me.txtProviderTotal, Me.Line3})
        Me.ProviderIDFooter.Height = 0.46875!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'txtTotal_PaymentSource
        '
        Me.txtTotal_PaymentSource.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtTotal_PaymentSource.DataField = "Total"
        Me.txtTotal_PaymentSource.Height = 0.2!
        Me.txtTotal_PaymentSource.Left = 7.12!
        Me.txtTotal_PaymentSource.Name = "txtTotal_PaymentSource"
        Me.txtTotal_PaymentSource.OutputFormat = resources.GetString("txtTotal_PaymentSource.OutputFormat")
        Me.txtTotal_PaymentSource.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.txtTotal_PaymentSource.SummaryGroup = "ProviderIDHeader"
        Me.txtTotal_PaymentSource.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal_PaymentSource.Text = "Total"
        Me.txtTotal_PaymentSource.Top = 0.155!
        Me.txtTotal_PaymentSource.Width = 0.865!
        '
        'txtFees_PaymentSource
        '
        Me.txtFees_PaymentSource.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFees_PaymentSource.DataField = "Fees"
        Me.txtFees_PaymentSource.Height = 0.2!
        Me.txtFees_PaymentSource.Left = 6.015!
        Me.txtFees_PaymentSource.Name = "txtFees_PaymentSource"
        Me.txtFees_PaymentSource.OutputFormat = resources.GetString("txtFees_PaymentSource.OutputFormat")
        Me.txtFees_PaymentSource.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.txtFees_PaymentSource.SummaryGroup = "ProviderIDHeader"
        Me.txtFees_PaymentSource.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtFees_PaymentSource.Text = "Fees"
        Me.txtFees_PaymentSource.Top = 0.155!
        Me.txtFees_PaymentSource.Width = 0.8690007!
        '
        'txtSubtotal_PaymentSource
        '
        Me.txtSubtotal_PaymentSource.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtSubtotal_PaymentSource.DataField = "Subtotal"
        Me.txtSubtotal_PaymentSource.Height = 0.2!
        Me.txtSubtotal_PaymentSource.Left = 4.864!
        Me.txtSubtotal_PaymentSource.Name = "txtSubtotal_PaymentSource"
        Me.txtSubtotal_PaymentSource.OutputFormat = resources.GetString("txtSubtotal_PaymentSource.OutputFormat")
        Me.txtSubtotal_PaymentSource.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.txtSubtotal_PaymentSource.SummaryGroup = "ProviderIDHeader"
        Me.txtSubtotal_PaymentSource.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtSubtotal_PaymentSource.Text = "Subtotal"
        Me.txtSubtotal_PaymentSource.Top = 0.155!
        Me.txtSubtotal_PaymentSource.Width = 1.033!
        '
        'txtProviderTotal
        '
        Me.txtProviderTotal.Height = 0.2!
        Me.txtProviderTotal.Left = 1.715!
        Me.txtProviderTotal.Name = "txtProviderTotal"
        Me.txtProviderTotal.Style = "font-size: 12pt; font-weight: bold; text-align: left"
        Me.txtProviderTotal.Text = "PROVIDER TOTAL:"
        Me.txtProviderTotal.Top = 0.155!
        Me.txtProviderTotal.Width = 3.075!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 4.0!
        Me.Line3.LineWeight = 3.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.061!
        Me.Line3.Width = 3.985001!
        Me.Line3.X1 = 4.0!
        Me.Line3.X2 = 7.985001!
        Me.Line3.Y1 = 0.061!
        Me.Line3.Y2 = 0.061!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label14, Me.Line1, Me.Line6, Me.TextBox3, Me.Line7, Me.Label7, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.lbldate, Me.TextBox11, Me.Label9})
        Me.ReportFooter.Height = 2.147333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label14
        '
        Me.Label14.Height = 0.1979167!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 1.469!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-style: italic; font-weight: bold"
        Me.Label14.Text = "Technician Signature:"
        Me.Label14.Top = 1.387!
        Me.Label14.Width = 1.552!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 3.021!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.585!
        Me.Line1.Width = 3.99!
        Me.Line1.X1 = 3.021!
        Me.Line1.X2 = 7.011!
        Me.Line1.Y1 = 1.585!
        Me.Line1.Y2 = 1.585!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.0!
        Me.Line6.LineWeight = 3.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.097!
        Me.Line6.Width = 7.985001!
        Me.Line6.X1 = 0.0!
        Me.Line6.X2 = 7.985001!
        Me.Line6.Y1 = 0.097!
        Me.Line6.Y2 = 0.097!
        '
        'TextBox3
        '
        Me.TextBox3.Height = 0.273!
        Me.TextBox3.Left = 0.08299994!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-size: 12pt; font-weight: bold; text-align: left"
        Me.TextBox3.Text = "TOTAL CHILD CARE COST"
        Me.TextBox3.Top = 0.269!
        Me.TextBox3.Width = 3.521!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.0!
        Me.Line7.LineWeight = 3.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 2.015!
        Me.Line7.Width = 7.985001!
        Me.Line7.X1 = 0.0!
        Me.Line7.X2 = 7.985001!
        Me.Line7.Y1 = 2.015!
        Me.Line7.Y2 = 2.015!
        '
        'Label7
        '
        Me.Label7.Height = 0.482!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.14!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 10pt; font-weight: bold; ddo-char-set: 1"
        Me.Label7.Text = "I HAVE REVIEWED TOTALS AND PROVIDERS SUBMITTED FOR PAYMENT AND THESE ARE THE CORRE" &
    "CT AMOUNTS PAID TO THESE PROVIDERS FOR THE CURRENT PAYMENT MONTH"
        Me.Label7.Top = 0.905!
        Me.Label7.Width = 7.845!
        '
        'TextBox4
        '
        Me.TextBox4.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox4.DataField = "Total"
        Me.TextBox4.DistinctField = "Total"
        Me.TextBox4.Height = 0.273!
        Me.TextBox4.Left = 6.858!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.TextBox4.SummaryGroup = "VoucherMonthYearHeader"
        Me.TextBox4.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox4.Text = "Total"
        Me.TextBox4.Top = 0.269!
        Me.TextBox4.Width = 1.126999!
        '
        'TextBox5
        '
        Me.TextBox5.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox5.DataField = "Fees"
        Me.TextBox5.DistinctField = "Fees"
        Me.TextBox5.Height = 0.273!
        Me.TextBox5.Left = 5.928!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.TextBox5.SummaryGroup = "VoucherMonthYearHeader"
        Me.TextBox5.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox5.Text = "Fees"
        Me.TextBox5.Top = 0.269!
        Me.TextBox5.Width = 0.8690007!
        '
        'TextBox6
        '
        Me.TextBox6.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox6.DataField = "Subtotal"
        Me.TextBox6.DistinctField = "Subtotal"
        Me.TextBox6.Height = 0.273!
        Me.TextBox6.Left = 4.604!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.TextBox6.SummaryGroup = "VoucherMonthYearHeader"
        Me.TextBox6.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox6.Text = "Subtotal"
        Me.TextBox6.Top = 0.269!
        Me.TextBox6.Width = 1.151!
        '
        'lbldate
        '
        Me.lbldate.Height = 0.1979167!
        Me.lbldate.HyperLink = Nothing
        Me.lbldate.Left = 1.469!
        Me.lbldate.Name = "lbldate"
        Me.lbldate.Style = "font-style: italic; font-weight: bold"
        Me.lbldate.Text = "Date"
        Me.lbldate.Top = 1.708!
        Me.lbldate.Width = 3.246!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "MethodOfPayment"
        Me.TextBox11.Height = 0.263!
        Me.TextBox11.Left = 1.795!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "font-size: 12pt; font-weight: bold"
        Me.TextBox11.Text = "MethodOfPayment"
        Me.TextBox11.Top = 0.5420001!
        Me.TextBox11.Width = 2.92!
        '
        'Label9
        '
        Me.Label9.Height = 0.263!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.083!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 12pt; font-weight: bold"
        Me.Label9.Text = "Method of Payment:"
        Me.Label9.Top = 0.5420001!
        Me.Label9.Width = 1.712!
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.Label6})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 0.263!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label4
        '
        Me.Label4.DataField = "FamilyID"
        Me.Label4.Height = 0.263!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.715!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 10pt; font-weight: bold; ddo-char-set: 1"
        Me.Label4.Text = "FamilyID"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 0.6470002!
        '
        'Label6
        '
        Me.Label6.DataField = "FamilyName"
        Me.Label6.Height = 0.263!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.362!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 10pt; font-weight: bold; ddo-char-set: 1"
        Me.Label6.Text = "FamilyName"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 3.191!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Height = 0.0!
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0.0!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0.0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'VoucherMonthYearHEader
        '
        Me.VoucherMonthYearHEader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtVoucherMonthYear, Me.Label5, Me.Label1, Me.Label16, Me.Line4, Me.Line5, Me.Label13, Me.Label17, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.TextBox2, Me.TextBox12})
        Me.VoucherMonthYearHEader.DataField = "VoucherMonthYear"
        Me.VoucherMonthYearHEader.Height = 1.228833!
        Me.VoucherMonthYearHEader.Name = "VoucherMonthYearHEader"
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "Technician"
        Me.TextBox2.Height = 0.263!
        Me.TextBox2.Left = 6.756!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-size: 12pt; font-weight: bold"
        Me.TextBox2.Text = "UsersInitial"
        Me.TextBox2.Top = 0.383!
        Me.TextBox2.Width = 0.4990005!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "ProgramCode"
        Me.TextBox12.Height = 0.263!
        Me.TextBox12.Left = 7.333!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "font-size: 10pt; font-weight: bold; ddo-char-set: 1"
        Me.TextBox12.Text = "ProgramCode"
        Me.TextBox12.Top = 0.3829999!
        Me.TextBox12.Width = 0.5172504!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'SpecialistIDHeader
        '
        Me.SpecialistIDHeader.DataField = "SpecialistID"
        Me.SpecialistIDHeader.Height = 0.0!
        Me.SpecialistIDHeader.Name = "SpecialistIDHeader"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'ProgramCodeHeader
        '
        Me.ProgramCodeHeader.DataField = "ProgramCode"
        Me.ProgramCodeHeader.Height = 0.0!
        Me.ProgramCodeHeader.Name = "ProgramCodeHeader"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0.0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'PaymentInvoice_Voucher_ChildCarePaymentListReport
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.041667!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.SpecialistIDHeader)
        Me.Sections.Add(Me.ProgramCodeHeader)
        Me.Sections.Add(Me.VoucherMonthYearHEader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" &
            "ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Hea" &
            "ding2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtVoucherMonthYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTechnician, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubtotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal_PaymentSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFees_PaymentSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubtotal_PaymentSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbldate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtVoucherMonthYear As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTechnician As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubtotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFees As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal_PaymentSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFees_PaymentSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubtotal_PaymentSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtPageNumber As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents VoucherMonthYearHEader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbldate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SpecialistIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramCodeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
