<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class VoidedPaymentReport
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VoidedPaymentReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.BatchID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.VoucherID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.UserID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Void = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.mm = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.yy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PaymentType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Text51 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line52 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Void, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.Line1})
        Me.PageHeader.Name = "PageHeader"
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 0.04133332!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: right; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Batch ID"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 0.6666667!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.2083333!
        Me.TextBox2.Left = 0.7496666!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: right; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Voucher ID"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 0.9166667!
        '
        'TextBox3
        '
        Me.TextBox3.Height = 0.2083333!
        Me.TextBox3.Left = 2.624667!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: right; ddo-char-set: 1"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "Child ID"
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 0.5833333!
        '
        'TextBox4
        '
        Me.TextBox4.Height = 0.2083333!
        Me.TextBox4.Left = 1.708!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: right; ddo-char-set: 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "Provider ID"
        Me.TextBox4.Top = 0!
        Me.TextBox4.Width = 0.875!
        '
        'TextBox5
        '
        Me.TextBox5.Height = 0.2083333!
        Me.TextBox5.Left = 6.009667!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: right; ddo-char-set: 1"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "Total"
        Me.TextBox5.Top = 0!
        Me.TextBox5.Width = 0.813!
        '
        'TextBox6
        '
        Me.TextBox6.Height = 0.2083333!
        Me.TextBox6.Left = 6.874667!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: right; ddo-char-set: 1"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "User ID"
        Me.TextBox6.Top = 0!
        Me.TextBox6.Width = 0.5416667!
        '
        'TextBox7
        '
        Me.TextBox7.Height = 0.2083333!
        Me.TextBox7.Left = 7.458!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: right; ddo-char-set: 1"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "Voided"
        Me.TextBox7.Top = 0!
        Me.TextBox7.Width = 0.4166667!
        '
        'TextBox8
        '
        Me.TextBox8.Height = 0.2083333!
        Me.TextBox8.Left = 4.958!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: right; ddo-char-set: 1"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "Month"
        Me.TextBox8.Top = 0!
        Me.TextBox8.Width = 0.5!
        '
        'TextBox9
        '
        Me.TextBox9.Height = 0.2083333!
        Me.TextBox9.Left = 5.499667!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: right; ddo-char-set: 1"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "Year"
        Me.TextBox9.Top = 0!
        Me.TextBox9.Width = 0.4583333!
        '
        'TextBox10
        '
        Me.TextBox10.Height = 0.2083333!
        Me.TextBox10.Left = 3.249667!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: right; ddo-char-set: 1"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "Payment Type"
        Me.TextBox10.Top = 0!
        Me.TextBox10.Width = 0.875!
        '
        'TextBox11
        '
        Me.TextBox11.Height = 0.2083333!
        Me.TextBox11.Left = 4.166333!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: right; ddo-char-set: 1"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "Rate Type"
        Me.TextBox11.Top = 0!
        Me.TextBox11.Width = 0.75!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.208!
        Me.Line1.Width = 7.90625!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.90625!
        Me.Line1.Y1 = 0.208!
        Me.Line1.Y2 = 0.208!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.BatchID, Me.VoucherID, Me.ChildID, Me.ProviderID, Me.Total, Me.UserID, Me.Void, Me.mm, Me.yy, Me.PaymentType, Me.RateType})
        Me.Detail.Height = 0.2083333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'BatchID
        '
        Me.BatchID.DataField = "BatchID"
        Me.BatchID.Height = 0.2083333!
        Me.BatchID.Left = 0.04166667!
        Me.BatchID.Name = "BatchID"
        Me.BatchID.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: right; ddo-char-set: 1"
        Me.BatchID.Tag = ""
        Me.BatchID.Text = "BatchID"
        Me.BatchID.Top = 0!
        Me.BatchID.Width = 0.6666667!
        '
        'VoucherID
        '
        Me.VoucherID.DataField = "VoucherID"
        Me.VoucherID.Height = 0.2083333!
        Me.VoucherID.Left = 0.75!
        Me.VoucherID.Name = "VoucherID"
        Me.VoucherID.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: right; ddo-char-set: 1"
        Me.VoucherID.Tag = ""
        Me.VoucherID.Text = "VoucherID"
        Me.VoucherID.Top = 0!
        Me.VoucherID.Width = 0.9166667!
        '
        'ChildID
        '
        Me.ChildID.DataField = "ChildID"
        Me.ChildID.Height = 0.2083333!
        Me.ChildID.Left = 2.625!
        Me.ChildID.Name = "ChildID"
        Me.ChildID.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: right; ddo-char-set: 1"
        Me.ChildID.Tag = ""
        Me.ChildID.Text = "ChildID"
        Me.ChildID.Top = 0!
        Me.ChildID.Width = 0.5833333!
        '
        'ProviderID
        '
        Me.ProviderID.DataField = "ProviderID"
        Me.ProviderID.Height = 0.2083333!
        Me.ProviderID.Left = 1.708333!
        Me.ProviderID.Name = "ProviderID"
        Me.ProviderID.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: right; ddo-char-set: 1"
        Me.ProviderID.Tag = ""
        Me.ProviderID.Text = "ProviderID"
        Me.ProviderID.Top = 0!
        Me.ProviderID.Width = 0.875!
        '
        'Total
        '
        Me.Total.DataField = "Total"
        Me.Total.Height = 0.2083333!
        Me.Total.Left = 6.01!
        Me.Total.Name = "Total"
        Me.Total.OutputFormat = resources.GetString("Total.OutputFormat")
        Me.Total.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: right; ddo-char-set: 1"
        Me.Total.Tag = ""
        Me.Total.Text = "Total"
        Me.Total.Top = 0!
        Me.Total.Width = 0.8130002!
        '
        'UserID
        '
        Me.UserID.DataField = "UserID"
        Me.UserID.Height = 0.2083333!
        Me.UserID.Left = 6.875!
        Me.UserID.Name = "UserID"
        Me.UserID.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: right; ddo-char-set: 1"
        Me.UserID.Tag = ""
        Me.UserID.Text = "UserID"
        Me.UserID.Top = 0!
        Me.UserID.Width = 0.5416667!
        '
        'Void
        '
        Me.Void.DataField = "Voided"
        Me.Void.Height = 0.2083333!
        Me.Void.Left = 7.458333!
        Me.Void.Name = "Void"
        Me.Void.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: right; ddo-char-set: 1"
        Me.Void.Tag = ""
        Me.Void.Text = "Voided"
        Me.Void.Top = 0!
        Me.Void.Width = 0.4166667!
        '
        'mm
        '
        Me.mm.DataField = "mm"
        Me.mm.Height = 0.2083333!
        Me.mm.Left = 4.958333!
        Me.mm.Name = "mm"
        Me.mm.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: right; ddo-char-set: 1"
        Me.mm.Tag = ""
        Me.mm.Text = "mm"
        Me.mm.Top = 0!
        Me.mm.Width = 0.5!
        '
        'yy
        '
        Me.yy.DataField = "yy"
        Me.yy.Height = 0.2083333!
        Me.yy.Left = 5.5!
        Me.yy.Name = "yy"
        Me.yy.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: right; ddo-char-set: 1"
        Me.yy.Tag = ""
        Me.yy.Text = "yy"
        Me.yy.Top = 0!
        Me.yy.Width = 0.4583333!
        '
        'PaymentType
        '
        Me.PaymentType.DataField = "PaymentType"
        Me.PaymentType.Height = 0.2083333!
        Me.PaymentType.Left = 3.25!
        Me.PaymentType.Name = "PaymentType"
        Me.PaymentType.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: right; ddo-char-set: 1"
        Me.PaymentType.Tag = ""
        Me.PaymentType.Text = "PaymentType"
        Me.PaymentType.Top = 0!
        Me.PaymentType.Width = 0.875!
        '
        'RateType
        '
        Me.RateType.DataField = "RateType"
        Me.RateType.Height = 0.2083333!
        Me.RateType.Left = 4.166667!
        Me.RateType.Name = "RateType"
        Me.RateType.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal;" &
    " text-align: right; ddo-char-set: 1"
        Me.RateType.Tag = ""
        Me.RateType.Text = "RateType"
        Me.RateType.Top = 0!
        Me.RateType.Width = 0.75!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line2, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Name = "PageFooter"
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.04!
        Me.Line2.Width = 7.90625!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 7.90625!
        Me.Line2.Y1 = 0.04!
        Me.Line2.Y2 = 0.04!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label40})
        Me.ReportHeader.Height = 0.4479167!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label40
        '
        Me.Label40.Height = 0.3541667!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.04166667!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "background-color: White; color: Maroon; font-family: Times New Roman; font-size: " &
    "20pt; font-weight: bold; text-align: left"
        Me.Label40.Tag = ""
        Me.Label40.Text = "Voided Payment Report"
        Me.Label40.Top = 0.04166667!
        Me.Label40.Width = 5.041667!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text51, Me.Line52, Me.Label53})
        Me.ReportFooter.Height = 0.2916667!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Text51
        '
        Me.Text51.DataField = "Total"
        Me.Text51.Height = 0.2083333!
        Me.Text51.Left = 5.875!
        Me.Text51.Name = "Text51"
        Me.Text51.OutputFormat = resources.GetString("Text51.OutputFormat")
        Me.Text51.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Text51.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text51.Tag = ""
        Me.Text51.Text = "=Sum([Total])"
        Me.Text51.Top = 0.08333334!
        Me.Text51.Width = 1.083333!
        '
        'Line52
        '
        Me.Line52.Height = 0!
        Me.Line52.Left = 0!
        Me.Line52.LineWeight = 2.0!
        Me.Line52.Name = "Line52"
        Me.Line52.Tag = ""
        Me.Line52.Top = 0.04166667!
        Me.Line52.Width = 7.90625!
        Me.Line52.X1 = 0!
        Me.Line52.X2 = 7.90625!
        Me.Line52.Y1 = 0.04166667!
        Me.Line52.Y2 = 0.04166667!
        '
        'Label53
        '
        Me.Label53.Height = 0.1979167!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 3.697917!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label53.Tag = "DetachedLabel"
        Me.Label53.Text = "Total Amount Voided"
        Me.Label53.Top = 0.08333334!
        Me.Label53.Width = 1.385417!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.07299995!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.02833333!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 5.927!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.02833333!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.652875!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.02166666!
        Me.Label119.Width = 0.7565833!
        '
        'VoidedPaymentReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptVoidedPayment]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" &
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Void, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents BatchID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents VoucherID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Total As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents UserID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Void As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents mm As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents yy As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents PaymentType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents RateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Text51 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line52 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
