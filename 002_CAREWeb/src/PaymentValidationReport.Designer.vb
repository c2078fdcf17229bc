<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentValidationReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PaymentValidationReport))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtInvoiceAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text175 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text113 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text114 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SortValueProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBlank = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text184 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label199 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblProviderAPID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SortValueProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProvidergh = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label190 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrviderAPIDgh = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label193 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.LastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.LastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBlank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProviderAPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvidergh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrviderAPIDgh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1})
        Me.PageHeader1.Height = 0.4270833!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Label1
        '
        Me.Label1.Height = 0.4270833!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.02099991!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size: " &
    "24pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Payment Validation Report"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 5.448!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ChildID, Me.ChildName, Me.txtInvoiceAmount, Me.txtVoucherID, Me.Text175, Me.TextBox3, Me.TextBox4, Me.Text113, Me.Text114, Me.TextBox1})
        Me.Detail1.Height = 0.2503333!
        Me.Detail1.Name = "Detail1"
        '
        'ChildID
        '
        Me.ChildID.DataField = "ChildID"
        Me.ChildID.Height = 0.2083333!
        Me.ChildID.Left = 1.958!
        Me.ChildID.Name = "ChildID"
        Me.ChildID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.ChildID.Tag = "Source-ChildID"
        Me.ChildID.Text = "ChildID"
        Me.ChildID.Top = 0.0!
        Me.ChildID.Width = 0.8333333!
        '
        'ChildName
        '
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.2083333!
        Me.ChildName.Left = 2.791!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; white-space: nowrap"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "=[FirstName] & "" "" & [LastName]"
        Me.ChildName.Top = 0.0!
        Me.ChildName.Width = 1.24!
        '
        'txtInvoiceAmount
        '
        Me.txtInvoiceAmount.DataField = "PaymentAmount"
        Me.txtInvoiceAmount.Height = 0.2083333!
        Me.txtInvoiceAmount.Left = 5.553!
        Me.txtInvoiceAmount.Name = "txtInvoiceAmount"
        Me.txtInvoiceAmount.OutputFormat = resources.GetString("txtInvoiceAmount.OutputFormat")
        Me.txtInvoiceAmount.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
    "t"
        Me.txtInvoiceAmount.Tag = ""
        Me.txtInvoiceAmount.Text = Nothing
        Me.txtInvoiceAmount.Top = 0.0!
        Me.txtInvoiceAmount.Width = 1.270333!
        '
        'txtVoucherID
        '
        Me.txtVoucherID.DataField = "VoucherID"
        Me.txtVoucherID.Height = 0.2083333!
        Me.txtVoucherID.Left = 0.125!
        Me.txtVoucherID.Name = "txtVoucherID"
        Me.txtVoucherID.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.txtVoucherID.Tag = ""
        Me.txtVoucherID.Text = "VoucherID"
        Me.txtVoucherID.Top = 0.0!
        Me.txtVoucherID.Width = 0.8333333!
        '
        'Text175
        '
        Me.Text175.DataField = "VoucherDate"
        Me.Text175.Height = 0.2083333!
        Me.Text175.Left = 0.9580001!
        Me.Text175.Name = "Text175"
        Me.Text175.OutputFormat = resources.GetString("Text175.OutputFormat")
        Me.Text175.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Text175.Tag = ""
        Me.Text175.Text = "VoucherDate"
        Me.Text175.Top = 0.0!
        Me.Text175.Width = 0.8333333!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "CalculatedAmount"
        Me.TextBox3.Height = 0.2083333!
        Me.TextBox3.Left = 6.823!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
    "t"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 1.355!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "PercentChange"
        Me.TextBox4.Height = 0.2083333!
        Me.TextBox4.Left = 8.261001!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: righ" &
    "t"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = Nothing
        Me.TextBox4.Top = 0.0!
        Me.TextBox4.Width = 0.8443336!
        '
        'Text113
        '
        Me.Text113.CanGrow = False
        Me.Text113.DataField = "StartDate"
        Me.Text113.Height = 0.208!
        Me.Text113.Left = 4.031!
        Me.Text113.Name = "Text113"
        Me.Text113.OutputFormat = resources.GetString("Text113.OutputFormat")
        Me.Text113.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.Text113.Tag = ""
        Me.Text113.Text = "StartDate"
        Me.Text113.Top = 0.0!
        Me.Text113.Width = 0.678!
        '
        'Text114
        '
        Me.Text114.CanGrow = False
        Me.Text114.DataField = "StopDate"
        Me.Text114.Height = 0.208!
        Me.Text114.Left = 4.802!
        Me.Text114.Name = "Text114"
        Me.Text114.OutputFormat = resources.GetString("Text114.OutputFormat")
        Me.Text114.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.Text114.Tag = ""
        Me.Text114.Text = "StopDate"
        Me.Text114.Top = 0.0!
        Me.Text114.Width = 0.5935001!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "UserName"
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 9.25!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "UserName"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 1.385!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2, Me.Label33})
        Me.PageFooter1.Height = 0.333!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.0!
        Me.Line32.Width = 10.635!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 10.635!
        Me.Line32.Y1 = 0.0!
        Me.Line32.Y2 = 0.0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.02085018!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.0665!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 7.51!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.066!
        Me.ReportInfo2.Width = 3.125!
        '
        'Label33
        '
        Me.Label33.Height = 0.1667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 3.32285!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: center; text-decoration: none"
        Me.Label33.Tag = ""
        Me.Label33.Text = "CARE"
        Me.Label33.Top = 0.0665!
        Me.Label33.Width = 3.146001!
        '
        'SortValueProviderIDHeader
        '
        Me.SortValueProviderIDHeader.CanGrow = False
        Me.SortValueProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox2, Me.txtFamilyID, Me.Label89, Me.txtBlank, Me.Text184, Me.txtProviderID, Me.Label199, Me.txtProviderAPID, Me.lblProviderAPID})
        Me.SortValueProviderIDHeader.DataField = "ProviderID"
        Me.SortValueProviderIDHeader.Height = 0.2292!
        Me.SortValueProviderIDHeader.KeepTogether = True
        Me.SortValueProviderIDHeader.Name = "SortValueProviderIDHeader"
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.2083333!
        Me.TextBox2.Left = 5.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.7920003!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.2083333!
        Me.txtFamilyID.Left = 5.791667!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtFamilyID.Tag = "Source=ProviderId"
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.0!
        Me.txtFamilyID.Width = 1.0!
        '
        'Label89
        '
        Me.Label89.Height = 0.2083333!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 0.0!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.Label89.Tag = ""
        Me.Label89.Text = "Payee:"
        Me.Label89.Top = 0.0!
        Me.Label89.Width = 0.6770833!
        '
        'txtBlank
        '
        Me.txtBlank.Height = 0.2083333!
        Me.txtBlank.Left = 6.791667!
        Me.txtBlank.Name = "txtBlank"
        Me.txtBlank.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: left"
        Me.txtBlank.Tag = ""
        Me.txtBlank.Text = Nothing
        Me.txtBlank.Top = 0.0!
        Me.txtBlank.Width = 3.166667!
        '
        'Text184
        '
        Me.Text184.DataField = "Payee"
        Me.Text184.Height = 0.2083333!
        Me.Text184.Left = 0.6666667!
        Me.Text184.Name = "Text184"
        Me.Text184.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.Text184.Tag = ""
        Me.Text184.Text = "Payee"
        Me.Text184.Top = 0.0!
        Me.Text184.Width = 4.333333!
        '
        'txtProviderID
        '
        Me.txtProviderID.Height = 0.2083333!
        Me.txtProviderID.Left = 5.791667!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtProviderID.Tag = "Source=ProviderId"
        Me.txtProviderID.Text = Nothing
        Me.txtProviderID.Top = 0.0!
        Me.txtProviderID.Width = 1.0!
        '
        'Label199
        '
        Me.Label199.Height = 0.2083333!
        Me.Label199.HyperLink = Nothing
        Me.Label199.Left = 0.0!
        Me.Label199.Name = "Label199"
        Me.Label199.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.Label199.Tag = ""
        Me.Label199.Text = "Payee:"
        Me.Label199.Top = 0.0!
        Me.Label199.Width = 0.6770833!
        '
        'txtProviderAPID
        '
        Me.txtProviderAPID.Height = 0.2083333!
        Me.txtProviderAPID.Left = 7.625!
        Me.txtProviderAPID.Name = "txtProviderAPID"
        Me.txtProviderAPID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.txtProviderAPID.Tag = "Source=ProviderAPID"
        Me.txtProviderAPID.Text = Nothing
        Me.txtProviderAPID.Top = 0.0!
        Me.txtProviderAPID.Width = 3.042001!
        '
        'lblProviderAPID
        '
        Me.lblProviderAPID.Height = 0.2083333!
        Me.lblProviderAPID.HyperLink = Nothing
        Me.lblProviderAPID.Left = 6.791667!
        Me.lblProviderAPID.Name = "lblProviderAPID"
        Me.lblProviderAPID.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left"
        Me.lblProviderAPID.Tag = "DetachedLabel"
        Me.lblProviderAPID.Text = ""
        Me.lblProviderAPID.Top = 0.0!
        Me.lblProviderAPID.Width = 0.84375!
        '
        'SortValueProviderIDFooter
        '
        Me.SortValueProviderIDFooter.CanGrow = False
        Me.SortValueProviderIDFooter.Height = 0.0!
        Me.SortValueProviderIDFooter.KeepTogether = True
        Me.SortValueProviderIDFooter.Name = "SortValueProviderIDFooter"
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProvidergh, Me.Label190, Me.txtPrviderAPIDgh, Me.Label193, Me.TextBox5, Me.Label12})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.2917!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'txtProvidergh
        '
        Me.txtProvidergh.DataField = "ProviderName"
        Me.txtProvidergh.Height = 0.2083333!
        Me.txtProvidergh.Left = 2.855!
        Me.txtProvidergh.Name = "txtProvidergh"
        Me.txtProvidergh.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    "; white-space: nowrap"
        Me.txtProvidergh.Tag = ""
        Me.txtProvidergh.Text = "ProviderName"
        Me.txtProvidergh.Top = 0.000333320294!
        Me.txtProvidergh.Width = 3.719!
        '
        'Label190
        '
        Me.Label190.Height = 0.2083333!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 1.813!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
    "left"
        Me.Label190.Tag = ""
        Me.Label190.Text = "Provider Name"
        Me.Label190.Top = 0.0!
        Me.Label190.Width = 1.041667!
        '
        'txtPrviderAPIDgh
        '
        Me.txtPrviderAPIDgh.DataField = "ProviderAPID"
        Me.txtPrviderAPIDgh.Height = 0.2083333!
        Me.txtPrviderAPIDgh.Left = 7.563!
        Me.txtPrviderAPIDgh.Name = "txtPrviderAPIDgh"
        Me.txtPrviderAPIDgh.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.txtPrviderAPIDgh.Tag = ""
        Me.txtPrviderAPIDgh.Text = "ProviderAPID"
        Me.txtPrviderAPIDgh.Top = 0.000333324135!
        Me.txtPrviderAPIDgh.Width = 1.125!
        '
        'Label193
        '
        Me.Label193.Height = 0.2083333!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 6.896!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
    "left"
        Me.Label193.Tag = ""
        Me.Label193.Text = "Prov. APID"
        Me.Label193.Top = 0.0!
        Me.Label193.Width = 0.6666667!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "ProviderID"
        Me.TextBox5.Height = 0.2083333!
        Me.TextBox5.Left = 0.895999!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "Provider ID"
        Me.TextBox5.Top = 0.000333324135!
        Me.TextBox5.Width = 0.8440012!
        '
        'Label12
        '
        Me.Label12.Height = 0.2083333!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.2290001!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
    "left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Prov. ID"
        Me.Label12.Top = 0.0!
        Me.Label12.Width = 0.6666667!
        '
        'Label7
        '
        Me.Label7.Height = 0.2083333!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 9.25!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-style: normal; f" &
    "ont-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "User Name"
        Me.Label7.Top = 0.0!
        Me.Label7.Width = 1.385!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0.0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.CanGrow = False
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label7})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0.2917!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'Label2
        '
        Me.Label2.Height = 0.2083333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.125!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Voucher No"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 0.8330001!
        '
        'Label3
        '
        Me.Label3.Height = 0.2083333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.958!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Child ID"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 0.8329999!
        '
        'Label4
        '
        Me.Label4.Height = 0.2083333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.791!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Child Name"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 1.24!
        '
        'Label5
        '
        Me.Label5.Height = 0.2083333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.553!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label5.Tag = "DetachedLabel"
        Me.Label5.Text = "Payment Amount"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 1.27!
        '
        'Label6
        '
        Me.Label6.Height = 0.2083333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.9580001!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Voucher Date"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 1.0!
        '
        'Label8
        '
        Me.Label8.Height = 0.2083333!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.823!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label8.Tag = "DetachedLabel"
        Me.Label8.Text = "Calculated Amount"
        Me.Label8.Top = 0.0!
        Me.Label8.Width = 1.355!
        '
        'Label9
        '
        Me.Label9.Height = 0.2083333!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 8.261001!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label9.Tag = "DetachedLabel"
        Me.Label9.Text = "Exceed %"
        Me.Label9.Top = 0.0!
        Me.Label9.Width = 0.8443346!
        '
        'Label10
        '
        Me.Label10.Height = 0.2083333!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.031!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Start Date"
        Me.Label10.Top = 0.0!
        Me.Label10.Width = 0.678!
        '
        'Label11
        '
        Me.Label11.Height = 0.2083333!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.802!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Stop Date"
        Me.Label11.Top = 0.0!
        Me.Label11.Width = 0.6779999!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0.0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'ReportHeader
        '
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0.0!
        Me.ProviderNameHeader.KeepTogether = True
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderName
        '
        Me.ProviderName.Height = 0.0!
        Me.ProviderName.Name = "ProviderName"
        '
        'LastNameHeader
        '
        Me.LastNameHeader.DataField = "LastName"
        Me.LastNameHeader.Height = 0.0!
        Me.LastNameHeader.Name = "LastNameHeader"
        '
        'LastNameFooter
        '
        Me.LastNameFooter.Height = 0.0!
        Me.LastNameFooter.Name = "LastNameFooter"
        '
        'FirstNameHeader
        '
        Me.FirstNameHeader.DataField = "FirstName"
        Me.FirstNameHeader.Height = 0.0!
        Me.FirstNameHeader.Name = "FirstNameHeader"
        '
        'FirstNameFooter
        '
        Me.FirstNameFooter.Height = 0.0!
        Me.FirstNameFooter.Name = "FirstNameFooter"
        '
        'PaymentValidationReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport2" &
    "000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptVoucher]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.3!
        Me.PageSettings.Margins.Left = 0.3!
        Me.PageSettings.Margins.Right = 0.3!
        Me.PageSettings.Margins.Top = 0.3!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.6667!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.SortValueProviderIDHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.LastNameHeader)
        Me.Sections.Add(Me.FirstNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.FirstNameFooter)
        Me.Sections.Add(Me.LastNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderName)
        Me.Sections.Add(Me.SortValueProviderIDFooter)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBlank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProviderAPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvidergh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrviderAPIDgh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents SortValueProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortValueProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtInvoiceAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVoucherID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text175 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProvidergh As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label190 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPrviderAPIDgh As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label193 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBlank As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text184 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label199 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderAPID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblProviderAPID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderName As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents LastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents LastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text113 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text114 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
