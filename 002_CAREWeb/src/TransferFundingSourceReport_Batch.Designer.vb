Imports System.ComponentModel
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

''' <summary>
''' Summary description for TransferFundingSourceReport_Batch.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class TransferFundingSourceReport_Batch
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TransferFundingSourceReport_Batch))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtMonthYearHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtParentFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtServiceMonthYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTransferFromProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTransferToProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtExportDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyFeeReportTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherReportTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line75 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line80 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line46 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line47 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line59 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line65 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtParentFeeSubTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherSubTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonthYearHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceMonthYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTransferFromProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTransferToProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExportDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyFeeReportTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherReportTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentFeeSubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherSubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label1, Me.txtMonthYearHeader})
        Me.PageHeader.Height = 0.6666667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label0
        '
        Me.Label0.Height = 0.1666667!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.04166667!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label0.Tag = ""
        Me.Label0.Text = "TRANSFER FUNDING SOURCE"
        Me.Label0.Top = 0.04166667!
        Me.Label0.Width = 10.41667!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.04166667!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label1.Tag = ""
        Me.Label1.Text = "BATCH REPORT"
        Me.Label1.Top = 0.2083333!
        Me.Label1.Width = 10.41667!
        '
        'txtMonthYearHeader
        '
        Me.txtMonthYearHeader.Height = 0.2083333!
        Me.txtMonthYearHeader.Left = 0.04166667!
        Me.txtMonthYearHeader.Name = "txtMonthYearHeader"
        Me.txtMonthYearHeader.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.txtMonthYearHeader.Tag = ""
        Me.txtMonthYearHeader.Text = "=[ReportMonth] & "", "" & [ReportYear] & "" for FY "" & [FiscalYear]"
        Me.txtMonthYearHeader.Top = 0.375!
        Me.txtMonthYearHeader.Width = 10.41667!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyID, Me.txtFamilyName, Me.txtChildID, Me.txtProviderName, Me.txtParentFee, Me.txtVoucherTotal, Me.txtServiceMonthYear, Me.txtTransferFromProgram, Me.txtTransferToProgram, Me.txtExportDate, Me.txtVoucherNumber})
        Me.Detail1.Height = 0.2083333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 0.08333334!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.04166667!
        Me.txtFamilyID.Width = 0.4583333!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "ParentName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.5625!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "ParentName"
        Me.txtFamilyName.Top = 0.04166667!
        Me.txtFamilyName.Width = 1.458333!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 2.0625!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.04166667!
        Me.txtChildID.Width = 0.4166667!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 2.5!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.04166667!
        Me.txtProviderName.Width = 1.458333!
        '
        'txtParentFee
        '
        Me.txtParentFee.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtParentFee.DataField = "FamilyFeeAmount"
        Me.txtParentFee.Height = 0.1666667!
        Me.txtParentFee.Left = 4.0!
        Me.txtParentFee.Name = "txtParentFee"
        Me.txtParentFee.OutputFormat = resources.GetString("txtParentFee.OutputFormat")
        Me.txtParentFee.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtParentFee.Tag = ""
        Me.txtParentFee.Text = "FamilyFeeAmount"
        Me.txtParentFee.Top = 0.04166667!
        Me.txtParentFee.Width = 0.5833333!
        '
        'txtVoucherTotal
        '
        Me.txtVoucherTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtVoucherTotal.DataField = "VoucherAmount"
        Me.txtVoucherTotal.Height = 0.1666667!
        Me.txtVoucherTotal.Left = 4.625!
        Me.txtVoucherTotal.Name = "txtVoucherTotal"
        Me.txtVoucherTotal.OutputFormat = resources.GetString("txtVoucherTotal.OutputFormat")
        Me.txtVoucherTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtVoucherTotal.Tag = ""
        Me.txtVoucherTotal.Text = "VoucherAmount"
        Me.txtVoucherTotal.Top = 0.04166667!
        Me.txtVoucherTotal.Width = 0.7083333!
        '
        'txtServiceMonthYear
        '
        Me.txtServiceMonthYear.DataField = "ServiceDate"
        Me.txtServiceMonthYear.Height = 0.1666667!
        Me.txtServiceMonthYear.Left = 5.375!
        Me.txtServiceMonthYear.Name = "txtServiceMonthYear"
        Me.txtServiceMonthYear.OutputFormat = resources.GetString("txtServiceMonthYear.OutputFormat")
        Me.txtServiceMonthYear.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.txtServiceMonthYear.Tag = ""
        Me.txtServiceMonthYear.Text = "ServiceDate"
        Me.txtServiceMonthYear.Top = 0.04166667!
        Me.txtServiceMonthYear.Width = 0.5416667!
        '
        'txtTransferFromProgram
        '
        Me.txtTransferFromProgram.DataField = "ProgramName"
        Me.txtTransferFromProgram.Height = 0.1666667!
        Me.txtTransferFromProgram.Left = 5.958333!
        Me.txtTransferFromProgram.Name = "txtTransferFromProgram"
        Me.txtTransferFromProgram.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtTransferFromProgram.Tag = ""
        Me.txtTransferFromProgram.Text = "ProgramName"
        Me.txtTransferFromProgram.Top = 0.04166667!
        Me.txtTransferFromProgram.Width = 1.625!
        '
        'txtTransferToProgram
        '
        Me.txtTransferToProgram.DataField = "NewProgramName"
        Me.txtTransferToProgram.Height = 0.1666667!
        Me.txtTransferToProgram.Left = 7.625!
        Me.txtTransferToProgram.Name = "txtTransferToProgram"
        Me.txtTransferToProgram.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtTransferToProgram.Tag = ""
        Me.txtTransferToProgram.Text = "NewProgramName"
        Me.txtTransferToProgram.Top = 0.04166667!
        Me.txtTransferToProgram.Width = 1.625!
        '
        'txtExportDate
        '
        Me.txtExportDate.DataField = "ExportDate"
        Me.txtExportDate.Height = 0.1666667!
        Me.txtExportDate.Left = 9.291667!
        Me.txtExportDate.Name = "txtExportDate"
        Me.txtExportDate.OutputFormat = resources.GetString("txtExportDate.OutputFormat")
        Me.txtExportDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtExportDate.Tag = ""
        Me.txtExportDate.Text = "ExportDate"
        Me.txtExportDate.Top = 0.04166667!
        Me.txtExportDate.Width = 0.5833333!
        '
        'txtVoucherNumber
        '
        Me.txtVoucherNumber.DataField = "VoucherID"
        Me.txtVoucherNumber.Height = 0.1666667!
        Me.txtVoucherNumber.Left = 9.916667!
        Me.txtVoucherNumber.Name = "txtVoucherNumber"
        Me.txtVoucherNumber.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtVoucherNumber.Tag = ""
        Me.txtVoucherNumber.Text = "VoucherID"
        Me.txtVoucherNumber.Top = 0.04166667!
        Me.txtVoucherNumber.Width = 0.5!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.08350039!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; font-weight: normal"
        Me.ReportInfo1.Top = 0.02516667!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 8.4165!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.02516667!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.923875!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.02483334!
        Me.Label119.Width = 0.7565833!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label76, Me.txtFamilyFeeReportTotal, Me.txtVoucherReportTotal, Me.Label77, Me.Line75, Me.Label78, Me.Label79, Me.Line80})
        Me.ReportFooter.Height = 1.5!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label76
        '
        Me.Label76.Height = 0.1666667!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 6.041667!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label76.Tag = ""
        Me.Label76.Text = "Prepared by"
        Me.Label76.Top = 0.7083333!
        Me.Label76.Width = 1.375!
        '
        'txtFamilyFeeReportTotal
        '
        Me.txtFamilyFeeReportTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFamilyFeeReportTotal.Height = 0.1666667!
        Me.txtFamilyFeeReportTotal.Left = 4.0!
        Me.txtFamilyFeeReportTotal.Name = "txtFamilyFeeReportTotal"
        Me.txtFamilyFeeReportTotal.OutputFormat = resources.GetString("txtFamilyFeeReportTotal.OutputFormat")
        Me.txtFamilyFeeReportTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtFamilyFeeReportTotal.Tag = ""
        Me.txtFamilyFeeReportTotal.Text = "=Sum([FamilyFeeAmount])"
        Me.txtFamilyFeeReportTotal.Top = 0.1666667!
        Me.txtFamilyFeeReportTotal.Width = 0.5833333!
        '
        'txtVoucherReportTotal
        '
        Me.txtVoucherReportTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtVoucherReportTotal.Height = 0.1666667!
        Me.txtVoucherReportTotal.Left = 4.625!
        Me.txtVoucherReportTotal.Name = "txtVoucherReportTotal"
        Me.txtVoucherReportTotal.OutputFormat = resources.GetString("txtVoucherReportTotal.OutputFormat")
        Me.txtVoucherReportTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtVoucherReportTotal.Tag = ""
        Me.txtVoucherReportTotal.Text = "=Sum([VoucherAmount])"
        Me.txtVoucherReportTotal.Top = 0.1666667!
        Me.txtVoucherReportTotal.Width = 0.7083333!
        '
        'Label77
        '
        Me.Label77.Height = 0.1666667!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 9.416667!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label77.Tag = ""
        Me.Label77.Text = "Date"
        Me.Label77.Top = 0.7083333!
        Me.Label77.Width = 1.0!
        '
        'Line75
        '
        Me.Line75.Height = 0!
        Me.Line75.Left = 6.0!
        Me.Line75.LineWeight = 0!
        Me.Line75.Name = "Line75"
        Me.Line75.Tag = ""
        Me.Line75.Top = 0.7083333!
        Me.Line75.Width = 4.45833!
        Me.Line75.X1 = 6.0!
        Me.Line75.X2 = 10.45833!
        Me.Line75.Y1 = 0.7083333!
        Me.Line75.Y2 = 0.7083333!
        '
        'Label78
        '
        Me.Label78.Height = 0.1666667!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 6.041667!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label78.Tag = ""
        Me.Label78.Text = "Authorized by"
        Me.Label78.Top = 1.291667!
        Me.Label78.Width = 1.375!
        '
        'Label79
        '
        Me.Label79.Height = 0.1666667!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 9.416667!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label79.Tag = ""
        Me.Label79.Text = "Date"
        Me.Label79.Top = 1.291667!
        Me.Label79.Width = 1.0!
        '
        'Line80
        '
        Me.Line80.Height = 0!
        Me.Line80.Left = 6.0!
        Me.Line80.LineWeight = 0!
        Me.Line80.Name = "Line80"
        Me.Line80.Tag = ""
        Me.Line80.Top = 1.291667!
        Me.Line80.Width = 4.45833!
        Me.Line80.X1 = 6.0!
        Me.Line80.X2 = 10.45833!
        Me.Line80.Y1 = 1.291667!
        Me.Line80.Y2 = 1.291667!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.BackColor = System.Drawing.Color.White
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label48, Me.Label49, Me.Label50, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label58, Me.Line46, Me.Line47, Me.Line59})
        Me.GroupHeader1.DataField = "ProgramID"
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 0.3333333!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label48
        '
        Me.Label48.Height = 0.2916667!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.0625!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label48.Tag = ""
        Me.Label48.Text = "FAMILY" & vbCrLf & "ID"
        Me.Label48.Top = 0.04166667!
        Me.Label48.Width = 0.4583333!
        '
        'Label49
        '
        Me.Label49.Height = 0.2916667!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.5416667!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label49.Tag = ""
        Me.Label49.Text = "PARENT/CARETAKER" & vbCrLf & "NAME"
        Me.Label49.Top = 0.04166667!
        Me.Label49.Width = 1.458333!
        '
        'Label50
        '
        Me.Label50.Height = 0.2916667!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 2.041667!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label50.Tag = ""
        Me.Label50.Text = "CHILD" & vbCrLf & "ID"
        Me.Label50.Top = 0.04166667!
        Me.Label50.Width = 0.4166667!
        '
        'Label51
        '
        Me.Label51.Height = 0.2916667!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 2.5!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label51.Tag = ""
        Me.Label51.Text = "PROVIDER" & vbCrLf & "NAME"
        Me.Label51.Top = 0.04166667!
        Me.Label51.Width = 1.458333!
        '
        'Label52
        '
        Me.Label52.Height = 0.2916667!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 4.0!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label52.Tag = ""
        Me.Label52.Text = "PARENT" & vbCrLf & "FEE"
        Me.Label52.Top = 0.04166667!
        Me.Label52.Width = 0.5833333!
        '
        'Label53
        '
        Me.Label53.Height = 0.2916667!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 4.625!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label53.Tag = ""
        Me.Label53.Text = "VOUCHER" & vbCrLf & "AMOUNT"
        Me.Label53.Top = 0.04166667!
        Me.Label53.Width = 0.7083333!
        '
        'Label54
        '
        Me.Label54.Height = 0.2916667!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 5.375!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label54.Tag = ""
        Me.Label54.Text = "START/" & vbCrLf & "STOP"
        Me.Label54.Top = 0.04166667!
        Me.Label54.Width = 0.5416667!
        '
        'Label55
        '
        Me.Label55.Height = 0.2916667!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 6.083333!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label55.Tag = ""
        Me.Label55.Text = "TRANS" & vbCrLf & "FROM"
        Me.Label55.Top = 0.04166667!
        Me.Label55.Width = 1.25!
        '
        'Label56
        '
        Me.Label56.Height = 0.2916667!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 7.708333!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label56.Tag = ""
        Me.Label56.Text = "TRANS" & vbCrLf & "TO"
        Me.Label56.Top = 0.04166667!
        Me.Label56.Width = 1.166667!
        '
        'Label57
        '
        Me.Label57.Height = 0.2916667!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 9.291667!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label57.Tag = ""
        Me.Label57.Text = "EXPORT" & vbCrLf & "DATE"
        Me.Label57.Top = 0.04166667!
        Me.Label57.Width = 0.5!
        '
        'Label58
        '
        Me.Label58.Height = 0.2916667!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 9.833333!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label58.Tag = ""
        Me.Label58.Text = "VOUCHER" & vbCrLf & "NUMBER"
        Me.Label58.Top = 0.04166667!
        Me.Label58.Width = 0.625!
        '
        'Line46
        '
        Me.Line46.Height = 0!
        Me.Line46.Left = 0.04166667!
        Me.Line46.LineWeight = 0!
        Me.Line46.Name = "Line46"
        Me.Line46.Tag = ""
        Me.Line46.Top = 0!
        Me.Line46.Width = 10.41666!
        Me.Line46.X1 = 0.04166667!
        Me.Line46.X2 = 10.45833!
        Me.Line46.Y1 = 0!
        Me.Line46.Y2 = 0!
        '
        'Line47
        '
        Me.Line47.Height = 0!
        Me.Line47.Left = 0.04166667!
        Me.Line47.LineWeight = 0!
        Me.Line47.Name = "Line47"
        Me.Line47.Tag = ""
        Me.Line47.Top = 0.04166667!
        Me.Line47.Width = 10.41666!
        Me.Line47.X1 = 0.04166667!
        Me.Line47.X2 = 10.45833!
        Me.Line47.Y1 = 0.04166667!
        Me.Line47.Y2 = 0.04166667!
        '
        'Line59
        '
        Me.Line59.Height = 0!
        Me.Line59.Left = 0.04166667!
        Me.Line59.LineWeight = 0!
        Me.Line59.Name = "Line59"
        Me.Line59.Tag = ""
        Me.Line59.Top = 0.3333333!
        Me.Line59.Width = 10.41666!
        Me.Line59.X1 = 0.04166667!
        Me.Line59.X2 = 10.45833!
        Me.Line59.Y1 = 0.3333333!
        Me.Line59.Y2 = 0.3333333!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.BackColor = System.Drawing.Color.White
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line65, Me.Label66, Me.Label67, Me.txtFamilyCount, Me.txtChildCount, Me.txtParentFeeSubTotal, Me.txtVoucherSubTotal})
        Me.GroupFooter1.Height = 0.75!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Line65
        '
        Me.Line65.Height = 0!
        Me.Line65.Left = 0.04166667!
        Me.Line65.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line65.LineWeight = 0!
        Me.Line65.Name = "Line65"
        Me.Line65.Tag = ""
        Me.Line65.Top = 0.04166667!
        Me.Line65.Width = 10.41666!
        Me.Line65.X1 = 0.04166667!
        Me.Line65.X2 = 10.45833!
        Me.Line65.Y1 = 0.04166667!
        Me.Line65.Y2 = 0.04166667!
        '
        'Label66
        '
        Me.Label66.Height = 0.1666667!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.04166667!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label66.Tag = ""
        Me.Label66.Text = "UNIQUE CASES TRANSFERRED"
        Me.Label66.Top = 0.125!
        Me.Label66.Width = 1.75!
        '
        'Label67
        '
        Me.Label67.Height = 0.1666667!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.04166667!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label67.Tag = ""
        Me.Label67.Text = "UNIQUE CHILDREN TRANSFERRED"
        Me.Label67.Top = 0.3333333!
        Me.Label67.Width = 1.927083!
        '
        'txtFamilyCount
        '
        Me.txtFamilyCount.DataField = "FamilyIDCount"
        Me.txtFamilyCount.Height = 0.1666667!
        Me.txtFamilyCount.Left = 1.979167!
        Me.txtFamilyCount.Name = "txtFamilyCount"
        Me.txtFamilyCount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtFamilyCount.Tag = ""
        Me.txtFamilyCount.Text = "FamilyIDCount"
        Me.txtFamilyCount.Top = 0.125!
        Me.txtFamilyCount.Width = 0.5104167!
        '
        'txtChildCount
        '
        Me.txtChildCount.DataField = "ChildIDCount"
        Me.txtChildCount.Height = 0.1666667!
        Me.txtChildCount.Left = 1.979167!
        Me.txtChildCount.Name = "txtChildCount"
        Me.txtChildCount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtChildCount.Tag = ""
        Me.txtChildCount.Text = "ChildIDCount"
        Me.txtChildCount.Top = 0.3333333!
        Me.txtChildCount.Width = 0.5104167!
        '
        'txtParentFeeSubTotal
        '
        Me.txtParentFeeSubTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtParentFeeSubTotal.Height = 0.1666667!
        Me.txtParentFeeSubTotal.Left = 4.0!
        Me.txtParentFeeSubTotal.Name = "txtParentFeeSubTotal"
        Me.txtParentFeeSubTotal.OutputFormat = resources.GetString("txtParentFeeSubTotal.OutputFormat")
        Me.txtParentFeeSubTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtParentFeeSubTotal.Tag = ""
        Me.txtParentFeeSubTotal.Text = "=Sum([FamilyFeeAmount])"
        Me.txtParentFeeSubTotal.Top = 0.08333334!
        Me.txtParentFeeSubTotal.Width = 0.5833333!
        '
        'txtVoucherSubTotal
        '
        Me.txtVoucherSubTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtVoucherSubTotal.Height = 0.1666667!
        Me.txtVoucherSubTotal.Left = 4.625!
        Me.txtVoucherSubTotal.Name = "txtVoucherSubTotal"
        Me.txtVoucherSubTotal.OutputFormat = resources.GetString("txtVoucherSubTotal.OutputFormat")
        Me.txtVoucherSubTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtVoucherSubTotal.Tag = ""
        Me.txtVoucherSubTotal.Text = "=Sum([VoucherAmount])"
        Me.txtVoucherSubTotal.Top = 0.08333334!
        Me.txtVoucherSubTotal.Width = 0.7083333!
        '
        'TransferFundingSourceReport_Batch
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREREPORTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTransferFundingSourceBatch]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonthYearHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServiceMonthYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransferFromProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransferToProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExportDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyFeeReportTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherReportTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentFeeSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtParentFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVoucherTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtServiceMonthYear As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTransferFromProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTransferToProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtExportDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVoucherNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamilyFeeReportTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVoucherReportTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line75 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line80 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtMonthYearHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line46 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line47 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line59 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents Line65 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamilyCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtParentFeeSubTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVoucherSubTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
