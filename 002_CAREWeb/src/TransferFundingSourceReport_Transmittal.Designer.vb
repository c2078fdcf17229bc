<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TransferFundingSourceReport_Transmittal
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer. 
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim oleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TransferFundingSourceReport_Transmittal))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtParentFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtServiceMonth = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherExportDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtTransferFromProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTransferToProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line37 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line42 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherExportDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTransferFromProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTransferToProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label1})
        Me.PageHeader.Height = 0.5833333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label0
        '
        Me.Label0.Height = 0.25!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.04166667!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: center"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Transmittal"
        Me.Label0.Top = 0.04166667!
        Me.Label0.Width = 7.916667!
        '
        'Label1
        '
        Me.Label1.Height = 0.25!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.04166667!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Transfer of Funds to Other Funding Sources"
        Me.Label1.Top = 0.2916667!
        Me.Label1.Width = 7.916667!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildID, Me.txtProviderName, Me.txtParentFee, Me.txtVoucherAmount, Me.txtServiceMonth, Me.txtVoucherExportDate, Me.txtVoucherNumber, Me.Line26})
        Me.Detail1.Height = 0.2708333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 0.4166667!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.04166667!
        Me.txtChildID.Width = 0.625!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 1.083333!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.04166667!
        Me.txtProviderName.Width = 2.416667!
        '
        'txtParentFee
        '
        Me.txtParentFee.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtParentFee.DataField = "ParentFee"
        Me.txtParentFee.Height = 0.1666667!
        Me.txtParentFee.Left = 3.541667!
        Me.txtParentFee.Name = "txtParentFee"
        Me.txtParentFee.OutputFormat = resources.GetString("txtParentFee.OutputFormat")
        Me.txtParentFee.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtParentFee.Tag = ""
        Me.txtParentFee.Text = "ParentFee"
        Me.txtParentFee.Top = 0.04166667!
        Me.txtParentFee.Width = 0.8333333!
        '
        'txtVoucherAmount
        '
        Me.txtVoucherAmount.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtVoucherAmount.DataField = "VoucherAmount"
        Me.txtVoucherAmount.Height = 0.1666667!
        Me.txtVoucherAmount.Left = 4.416667!
        Me.txtVoucherAmount.Name = "txtVoucherAmount"
        Me.txtVoucherAmount.OutputFormat = resources.GetString("txtVoucherAmount.OutputFormat")
        Me.txtVoucherAmount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtVoucherAmount.Tag = ""
        Me.txtVoucherAmount.Text = "VoucherAmount"
        Me.txtVoucherAmount.Top = 0.04166667!
        Me.txtVoucherAmount.Width = 0.8333333!
        '
        'txtServiceMonth
        '
        Me.txtServiceMonth.DataField = "StartDate"
        Me.txtServiceMonth.Height = 0.1666667!
        Me.txtServiceMonth.Left = 5.291667!
        Me.txtServiceMonth.Name = "txtServiceMonth"
        Me.txtServiceMonth.OutputFormat = resources.GetString("txtServiceMonth.OutputFormat")
        Me.txtServiceMonth.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtServiceMonth.Tag = ""
        Me.txtServiceMonth.Text = "StartDate"
        Me.txtServiceMonth.Top = 0.04166667!
        Me.txtServiceMonth.Width = 0.875!
        '
        'txtVoucherExportDate
        '
        Me.txtVoucherExportDate.DataField = "ExportDate"
        Me.txtVoucherExportDate.Height = 0.1666667!
        Me.txtVoucherExportDate.Left = 6.208333!
        Me.txtVoucherExportDate.Name = "txtVoucherExportDate"
        Me.txtVoucherExportDate.OutputFormat = resources.GetString("txtVoucherExportDate.OutputFormat")
        Me.txtVoucherExportDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtVoucherExportDate.Tag = ""
        Me.txtVoucherExportDate.Text = "ExportDate"
        Me.txtVoucherExportDate.Top = 0.04166667!
        Me.txtVoucherExportDate.Width = 0.875!
        '
        'txtVoucherNumber
        '
        Me.txtVoucherNumber.DataField = "VoucherID"
        Me.txtVoucherNumber.Height = 0.1666667!
        Me.txtVoucherNumber.Left = 7.125!
        Me.txtVoucherNumber.Name = "txtVoucherNumber"
        Me.txtVoucherNumber.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.txtVoucherNumber.Tag = ""
        Me.txtVoucherNumber.Text = "VoucherID"
        Me.txtVoucherNumber.Top = 0.04166667!
        Me.txtVoucherNumber.Width = 0.8333333!
        '
        'Line26
        '
        Me.Line26.Height = 0!
        Me.Line26.Left = 1.083333!
        Me.Line26.LineWeight = 0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 0.2083333!
        Me.Line26.Width = 2.416667!
        Me.Line26.X1 = 1.083333!
        Me.Line26.X2 = 3.5!
        Me.Line26.Y1 = 0.2083333!
        Me.Line26.Y2 = 0.2083333!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line4, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Name = "PageFooter"
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.04166667!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.04166667!
        Me.Line4.Width = 7.916667!
        Me.Line4.X1 = 0.04166667!
        Me.Line4.X2 = 7.958333!
        Me.Line4.Y1 = 0.04166667!
        Me.Line4.Y2 = 0.04166667!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 2.980232E-08!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.02516666!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 5.958!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.042!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.5!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.058!
        Me.Label119.Width = 0.7565833!
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label43, Me.Label5, Me.Line6, Me.Line7, Me.txtFamilyID, Me.Label10, Me.txtFamilyName, Me.Label2, Me.Label3, Me.Label4, Me.Label6, Me.Label7, Me.Label8, Me.Label9})
        Me.FamilyIDHeader.DataField = "ProgramID"
        Me.FamilyIDHeader.Height = 2.010417!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label43
        '
        Me.Label43.Height = 0.1666667!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.0!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Parent Name"
        Me.Label43.Top = 0.6666666!
        Me.Label43.Width = 1.166667!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Family ID"
        Me.Label5.Top = 0.1666667!
        Me.Label5.Width = 0.625!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.0!
        Me.Line6.LineWeight = 0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.1666667!
        Me.Line6.Width = 2.875!
        Me.Line6.X1 = 0.0!
        Me.Line6.X2 = 2.875!
        Me.Line6.Y1 = 0.1666667!
        Me.Line6.Y2 = 0.1666667!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.0!
        Me.Line7.LineWeight = 0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.6666666!
        Me.Line7.Width = 2.875!
        Me.Line7.X1 = 0.0!
        Me.Line7.X2 = 2.875!
        Me.Line7.Y1 = 0.6666666!
        Me.Line7.Y2 = 0.6666666!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.15625!
        Me.txtFamilyID.Left = 0.0!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.0!
        Me.txtFamilyID.Width = 1.0!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Child Care vouchers authorized for transfer:"
        Me.Label10.Top = 1.041667!
        Me.Label10.Width = 5.083333!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "ParentName"
        Me.txtFamilyName.Height = 0.15625!
        Me.txtFamilyName.Left = 0.0!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "ParentName"
        Me.txtFamilyName.Top = 0.5!
        Me.txtFamilyName.Width = 2.833333!
        '
        'Label2
        '
        Me.Label2.Height = 0.3333333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.313!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = vbCrLf & "Child ID"
        Me.Label2.Top = 1.505!
        Me.Label2.Width = 0.625!
        '
        'Label3
        '
        Me.Label3.Height = 0.3333333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.042167!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Child Care" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Provider"
        Me.Label3.Top = 1.505!
        Me.Label3.Width = 1.875!
        '
        'Label4
        '
        Me.Label4.Height = 0.3333333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.5005!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = vbCrLf & "Parent Fee"
        Me.Label4.Top = 1.505!
        Me.Label4.Width = 0.8333333!
        '
        'Label6
        '
        Me.Label6.Height = 0.3333333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.3755!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Voucher" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amount"
        Me.Label6.Top = 1.505!
        Me.Label6.Width = 0.8333333!
        '
        'Label7
        '
        Me.Label7.Height = 0.3333333!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.2505!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = vbCrLf & "Service Date"
        Me.Label7.Top = 1.505!
        Me.Label7.Width = 0.875!
        '
        'Label8
        '
        Me.Label8.Height = 0.3333333!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.167167!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Voucher" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Export Date"
        Me.Label8.Top = 1.505!
        Me.Label8.Width = 0.875!
        '
        'Label9
        '
        Me.Label9.Height = 0.3333333!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 7.083834!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Voucher" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Number"
        Me.Label9.Top = 1.505!
        Me.Label9.Width = 0.8333333!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label39, Me.Label27, Me.Label28, Me.Line29, Me.Line30, Me.txtTransferFromProgram, Me.txtTransferToProgram, Me.Label36, Me.Line37, Me.Label40, Me.Label41, Me.Line42})
        Me.GroupFooter1.Height = 2.676666!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label39
        '
        Me.Label39.Height = 0.2083333!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 6.24975!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Date"
        Me.Label39.Top = 1.801666!
        Me.Label39.Width = 1.0!
        '
        'Label27
        '
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.416!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Transferred FROM"
        Me.Label27.Top = 0.531!
        Me.Label27.Width = 1.375!
        '
        'Label28
        '
        Me.Label28.Height = 0.1666667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.416!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Transferred TO"
        Me.Label28.Top = 0.9893333!
        Me.Label28.Width = 1.375!
        '
        'Line29
        '
        Me.Line29.Height = 0.0!
        Me.Line29.Left = 2.374332!
        Me.Line29.LineWeight = 0!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 0.6976667!
        Me.Line29.Width = 5.333334!
        Me.Line29.X1 = 2.374332!
        Me.Line29.X2 = 7.707666!
        Me.Line29.Y1 = 0.6976667!
        Me.Line29.Y2 = 0.6976667!
        '
        'Line30
        '
        Me.Line30.Height = 0.0!
        Me.Line30.Left = 2.374332!
        Me.Line30.LineWeight = 0!
        Me.Line30.Name = "Line30"
        Me.Line30.Tag = ""
        Me.Line30.Top = 1.197667!
        Me.Line30.Width = 5.333334!
        Me.Line30.X1 = 2.374332!
        Me.Line30.X2 = 7.707666!
        Me.Line30.Y1 = 1.197667!
        Me.Line30.Y2 = 1.197667!
        '
        'txtTransferFromProgram
        '
        Me.txtTransferFromProgram.DataField = "TransferFrom"
        Me.txtTransferFromProgram.Height = 0.1979167!
        Me.txtTransferFromProgram.Left = 2.416!
        Me.txtTransferFromProgram.Name = "txtTransferFromProgram"
        Me.txtTransferFromProgram.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtTransferFromProgram.Tag = ""
        Me.txtTransferFromProgram.Text = "TransferFrom"
        Me.txtTransferFromProgram.Top = 0.4893333!
        Me.txtTransferFromProgram.Width = 5.25!
        '
        'txtTransferToProgram
        '
        Me.txtTransferToProgram.DataField = "TransferTo"
        Me.txtTransferToProgram.Height = 0.1979167!
        Me.txtTransferToProgram.Left = 2.416!
        Me.txtTransferToProgram.Name = "txtTransferToProgram"
        Me.txtTransferToProgram.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtTransferToProgram.Tag = ""
        Me.txtTransferToProgram.Text = "TransferTo"
        Me.txtTransferToProgram.Top = 0.9893333!
        Me.txtTransferToProgram.Width = 5.25!
        '
        'Label36
        '
        Me.Label36.Height = 0.2083333!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.3330832!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label36.Tag = ""
        Me.Label36.Text = "Funding Source (Program ID) codes updated in CARE By"
        Me.Label36.Top = 1.801666!
        Me.Label36.Width = 4.041667!
        '
        'Line37
        '
        Me.Line37.Height = 0.0!
        Me.Line37.Left = 0.2914165!
        Me.Line37.LineWeight = 0!
        Me.Line37.Name = "Line37"
        Me.Line37.Tag = ""
        Me.Line37.Top = 1.801666!
        Me.Line37.Width = 7.291667!
        Me.Line37.X1 = 0.2914165!
        Me.Line37.X2 = 7.583083!
        Me.Line37.Y1 = 1.801666!
        Me.Line37.Y2 = 1.801666!
        '
        'Label40
        '
        Me.Label40.Height = 0.2083333!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 6.24975!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label40.Tag = ""
        Me.Label40.Text = "Date"
        Me.Label40.Top = 2.468333!
        Me.Label40.Width = 1.0!
        '
        'Label41
        '
        Me.Label41.Height = 0.2083333!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.3330832!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label41.Tag = ""
        Me.Label41.Text = "Transfer Authorized By"
        Me.Label41.Top = 2.468333!
        Me.Label41.Width = 4.041667!
        '
        'Line42
        '
        Me.Line42.Height = 0.0!
        Me.Line42.Left = 0.2914165!
        Me.Line42.LineWeight = 0!
        Me.Line42.Name = "Line42"
        Me.Line42.Tag = ""
        Me.Line42.Top = 2.468333!
        Me.Line42.Width = 7.291667!
        Me.Line42.X1 = 0.2914165!
        Me.Line42.X2 = 7.583083!
        Me.Line42.Y1 = 2.468333!
        Me.Line42.Y2 = 2.468333!
        '
        'TransferFundingSourceReport_Transmittal
        '
        Me.MasterReport = False
        oleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREREPO" &
    "RTS2000 (5.18.1).mdb"
        oleDBDataSource1.SQL = "Select * from [qrptTransferFundingSourceTransmittal]"
        Me.DataSource = oleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.75!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServiceMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherExportDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransferFromProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransferToProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtParentFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVoucherAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtServiceMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVoucherExportDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVoucherNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtTransferFromProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTransferToProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line37 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line42 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
