<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FiscalVoucherExportTransferReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FiscalVoucherExportTransferReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtMonthYearHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSummaryMonthTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSummaryMonthYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtParentFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtServiceMonthYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtExportDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTransferDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lnSummary1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lnSummary2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtTransferProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtExportTransferType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ProgramIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ExportTransferTypeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label110 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVoucherExport = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line46 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line97 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line98 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line100 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblVoucherTransfer = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line111 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line112 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line113 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtFamilyFeeProgramTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherProgramTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line126 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtExportTransferType_Header = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPageNumberFormat = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ExportTransferTypeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line115 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line116 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line117 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtSummaryTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyFeeSubTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherSubTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line102 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line103 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtExportTransferType_Footer = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportMonthID = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ReportMonthIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonthYearHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSummaryMonthTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSummaryMonthYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceMonthYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExportDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTransferDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTransferProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExportTransferType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVoucherExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVoucherTransfer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyFeeProgramTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherProgramTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExportTransferType_Header, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNumberFormat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSummaryTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyFeeSubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherSubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExportTransferType_Footer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label1, Me.txtMonthYearHeader, Me.Label81, Me.ReportInfo1})
        Me.PageHeader.Height = 0.625!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label0
        '
        Me.Label0.Height = 0.1666667!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.04166667!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "CHILD DEVELOPMENT PROGRAM"
        Me.Label0.Top = 0.04166667!
        Me.Label0.Width = 4.958333!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.04166667!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "FISCAL VOUCHER EXPORT AND TRANSFER REPORT"
        Me.Label1.Top = 0.2083333!
        Me.Label1.Width = 4.958333!
        '
        'txtMonthYearHeader
        '
        Me.txtMonthYearHeader.DataField = "ReportMonth"
        Me.txtMonthYearHeader.Height = 0.2083333!
        Me.txtMonthYearHeader.Left = 1.25!
        Me.txtMonthYearHeader.Name = "txtMonthYearHeader"
        Me.txtMonthYearHeader.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtMonthYearHeader.Tag = ""
        Me.txtMonthYearHeader.Text = "=[ReportMonth] & "", "" & [ReportYear] & "" for FY "" & [FiscalYear]"
        Me.txtMonthYearHeader.Top = 0.375!
        Me.txtMonthYearHeader.Width = 3.75!
        '
        'Label81
        '
        Me.Label81.Height = 0.1666667!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.04166667!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label81.Tag = ""
        Me.Label81.Text = "REPORT MONTH:"
        Me.Label81.Top = 0.375!
        Me.Label81.Width = 1.208333!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.1667!
        Me.ReportInfo1.Left = 8.4583!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; font-weight: bold"
        Me.ReportInfo1.Top = 0.0417!
        Me.ReportInfo1.Width = 2.0!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanShrink = True
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildID, Me.txtFamilyID, Me.txtProviderName, Me.txtSummaryMonthTotal, Me.txtSummaryMonthYear, Me.txtParentFee, Me.txtVoucherTotal, Me.txtServiceMonthYear, Me.txtExportDate, Me.txtVoucherNumber, Me.txtTransferDate, Me.lnSummary1, Me.lnSummary2, Me.txtTransferProgramName, Me.txtExportTransferType, Me.txtChildName})
        Me.Detail1.Height = 0.2083333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtChildID
        '
        Me.txtChildID.CanGrow = False
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 0.5416667!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtChildID.Tag = "ExportTransferType=3"
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.04166667!
        Me.txtChildID.Width = 0.4583333!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.CanGrow = False
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 0.04166667!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtFamilyID.Tag = "ExportTransferType=3"
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.04166667!
        Me.txtFamilyID.Width = 0.4583333!
        '
        'txtProviderName
        '
        Me.txtProviderName.CanGrow = False
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 2.791667!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtProviderName.Tag = "ExportTransferType=3"
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.04166667!
        Me.txtProviderName.Width = 1.75!
        '
        'txtSummaryMonthTotal
        '
        Me.txtSummaryMonthTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtSummaryMonthTotal.DataField = "VoucherAmount"
        Me.txtSummaryMonthTotal.Height = 0.1666667!
        Me.txtSummaryMonthTotal.Left = 1.875!
        Me.txtSummaryMonthTotal.Name = "txtSummaryMonthTotal"
        Me.txtSummaryMonthTotal.OutputFormat = resources.GetString("txtSummaryMonthTotal.OutputFormat")
        Me.txtSummaryMonthTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.txtSummaryMonthTotal.Tag = "ExportTransferType=4"
        Me.txtSummaryMonthTotal.Text = "VoucherAmount"
        Me.txtSummaryMonthTotal.Top = 0.04166667!
        Me.txtSummaryMonthTotal.Visible = False
        Me.txtSummaryMonthTotal.Width = 1.083333!
        '
        'txtSummaryMonthYear
        '
        Me.txtSummaryMonthYear.DataField = "ServiceDetail"
        Me.txtSummaryMonthYear.Height = 0.1666667!
        Me.txtSummaryMonthYear.Left = 0.08333334!
        Me.txtSummaryMonthYear.Name = "txtSummaryMonthYear"
        Me.txtSummaryMonthYear.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtSummaryMonthYear.Tag = "ExportTransferType=4"
        Me.txtSummaryMonthYear.Text = "=[ServiceMonth] & ""/"" & [ServiceYear]"
        Me.txtSummaryMonthYear.Top = 0.04166667!
        Me.txtSummaryMonthYear.Visible = False
        Me.txtSummaryMonthYear.Width = 1.083333!
        '
        'txtParentFee
        '
        Me.txtParentFee.CanGrow = False
        Me.txtParentFee.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtParentFee.DataField = "FamilyFeeAmount"
        Me.txtParentFee.Height = 0.1666667!
        Me.txtParentFee.Left = 4.583333!
        Me.txtParentFee.Name = "txtParentFee"
        Me.txtParentFee.OutputFormat = resources.GetString("txtParentFee.OutputFormat")
        Me.txtParentFee.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space: nowrap"
        Me.txtParentFee.Tag = "ExportTransferType=3"
        Me.txtParentFee.Text = "FamilyFeeAmount"
        Me.txtParentFee.Top = 0.04166667!
        Me.txtParentFee.Width = 0.5833333!
        '
        'txtVoucherTotal
        '
        Me.txtVoucherTotal.CanGrow = False
        Me.txtVoucherTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtVoucherTotal.DataField = "VoucherAmount"
        Me.txtVoucherTotal.Height = 0.1666667!
        Me.txtVoucherTotal.Left = 5.208333!
        Me.txtVoucherTotal.Name = "txtVoucherTotal"
        Me.txtVoucherTotal.OutputFormat = resources.GetString("txtVoucherTotal.OutputFormat")
        Me.txtVoucherTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space: nowrap"
        Me.txtVoucherTotal.Tag = "ExportTransferType=3"
        Me.txtVoucherTotal.Text = "VoucherAmount"
        Me.txtVoucherTotal.Top = 0.04166667!
        Me.txtVoucherTotal.Width = 0.7083333!
        '
        'txtServiceMonthYear
        '
        Me.txtServiceMonthYear.CanGrow = False
        Me.txtServiceMonthYear.DataField = "StartStop"
        Me.txtServiceMonthYear.Height = 0.1666667!
        Me.txtServiceMonthYear.Left = 5.958333!
        Me.txtServiceMonthYear.Name = "txtServiceMonthYear"
        Me.txtServiceMonthYear.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: center; white-space: nowrap"
        Me.txtServiceMonthYear.Tag = "ExportTransferType=3"
        Me.txtServiceMonthYear.Text = "=[ServiceMonth] & ""/"" & [ServiceYear]"
        Me.txtServiceMonthYear.Top = 0.04166667!
        Me.txtServiceMonthYear.Width = 0.625!
        '
        'txtExportDate
        '
        Me.txtExportDate.CanGrow = False
        Me.txtExportDate.DataField = "ExportDate"
        Me.txtExportDate.Height = 0.1666667!
        Me.txtExportDate.Left = 6.625!
        Me.txtExportDate.Name = "txtExportDate"
        Me.txtExportDate.OutputFormat = resources.GetString("txtExportDate.OutputFormat")
        Me.txtExportDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-space: nowrap"
        Me.txtExportDate.Tag = "ExportTransferType=3"
        Me.txtExportDate.Text = "ExportDate"
        Me.txtExportDate.Top = 0.04166667!
        Me.txtExportDate.Width = 0.625!
        '
        'txtVoucherNumber
        '
        Me.txtVoucherNumber.CanGrow = False
        Me.txtVoucherNumber.DataField = "VoucherID"
        Me.txtVoucherNumber.Height = 0.1666667!
        Me.txtVoucherNumber.Left = 7.291667!
        Me.txtVoucherNumber.Name = "txtVoucherNumber"
        Me.txtVoucherNumber.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space: nowrap"
        Me.txtVoucherNumber.Tag = "ExportTransferType=3"
        Me.txtVoucherNumber.Text = "VoucherID"
        Me.txtVoucherNumber.Top = 0.04166667!
        Me.txtVoucherNumber.Width = 0.625!
        '
        'txtTransferDate
        '
        Me.txtTransferDate.CanGrow = False
        Me.txtTransferDate.DataField = "TransferDate"
        Me.txtTransferDate.Height = 0.1666667!
        Me.txtTransferDate.Left = 9.75!
        Me.txtTransferDate.Name = "txtTransferDate"
        Me.txtTransferDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space: nowrap"
        Me.txtTransferDate.Tag = "ExportTransferType=2"
        Me.txtTransferDate.Text = "TransferDate"
        Me.txtTransferDate.Top = 0.04166667!
        Me.txtTransferDate.Width = 0.7083333!
        '
        'lnSummary1
        '
        Me.lnSummary1.AnchorBottom = True
        Me.lnSummary1.Height = 0.2083333!
        Me.lnSummary1.Left = 3.0!
        Me.lnSummary1.LineWeight = 0!
        Me.lnSummary1.Name = "lnSummary1"
        Me.lnSummary1.Tag = "ExportTransferType=4"
        Me.lnSummary1.Top = 0!
        Me.lnSummary1.Visible = False
        Me.lnSummary1.Width = 0!
        Me.lnSummary1.X1 = 3.0!
        Me.lnSummary1.X2 = 3.0!
        Me.lnSummary1.Y1 = 0!
        Me.lnSummary1.Y2 = 0.2083333!
        '
        'lnSummary2
        '
        Me.lnSummary2.AnchorBottom = True
        Me.lnSummary2.Height = 0.2083333!
        Me.lnSummary2.Left = 0.04166667!
        Me.lnSummary2.LineWeight = 0!
        Me.lnSummary2.Name = "lnSummary2"
        Me.lnSummary2.Tag = "ExportTransferType=4"
        Me.lnSummary2.Top = 0!
        Me.lnSummary2.Visible = False
        Me.lnSummary2.Width = 0!
        Me.lnSummary2.X1 = 0.04166667!
        Me.lnSummary2.X2 = 0.04166667!
        Me.lnSummary2.Y1 = 0!
        Me.lnSummary2.Y2 = 0.2083333!
        '
        'txtTransferProgramName
        '
        Me.txtTransferProgramName.CanGrow = False
        Me.txtTransferProgramName.DataField = "TransferProgramName"
        Me.txtTransferProgramName.Height = 0.1666667!
        Me.txtTransferProgramName.Left = 7.958333!
        Me.txtTransferProgramName.Name = "txtTransferProgramName"
        Me.txtTransferProgramName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtTransferProgramName.Tag = "ExportTransferType=2"
        Me.txtTransferProgramName.Text = "TransferProgramName"
        Me.txtTransferProgramName.Top = 0.04166667!
        Me.txtTransferProgramName.Width = 1.75!
        '
        'txtExportTransferType
        '
        Me.txtExportTransferType.DataField = "ExportTransferType"
        Me.txtExportTransferType.Height = 0.1666667!
        Me.txtExportTransferType.Left = 3.875!
        Me.txtExportTransferType.Name = "txtExportTransferType"
        Me.txtExportTransferType.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtExportTransferType.Tag = ""
        Me.txtExportTransferType.Text = "ExportTransferType"
        Me.txtExportTransferType.Top = 0.04166667!
        Me.txtExportTransferType.Visible = False
        Me.txtExportTransferType.Width = 1.0!
        '
        'txtChildName
        '
        Me.txtChildName.CanGrow = False
        Me.txtChildName.DataField = "ChildNameDetail"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 1.041667!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtChildName.Tag = "ExportTransferType=3"
        Me.txtChildName.Text = "=FixName([FirstName],[LastName],2)"
        Me.txtChildName.Top = 0.04166667!
        Me.txtChildName.Width = 1.708333!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2})
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1667!
        Me.ReportInfo2.Left = 0.0417!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; font-weight: normal; text-align: center"
        Me.ReportInfo2.Top = 0.0417!
        Me.ReportInfo2.Width = 10.4167!
        '
        'ProgramIDHeader
        '
        Me.ProgramIDHeader.CanShrink = True
        Me.ProgramIDHeader.ColumnGroupKeepTogether = True
        Me.ProgramIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProgramName})
        Me.ProgramIDHeader.DataField = "ProgramID"
        Me.ProgramIDHeader.Height = 0.3021167!
        Me.ProgramIDHeader.Name = "ProgramIDHeader"
        '
        'txtProgramName
        '
        Me.txtProgramName.DataField = "ProgramName"
        Me.txtProgramName.Height = 0.2083333!
        Me.txtProgramName.Left = 0.04166668!
        Me.txtProgramName.Name = "txtProgramName"
        Me.txtProgramName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.txtProgramName.Tag = ""
        Me.txtProgramName.Text = "ProgramName"
        Me.txtProgramName.Top = 0.08333334!
        Me.txtProgramName.Width = 4.958333!
        '
        'ProgramIDFooter
        '
        Me.ProgramIDFooter.Height = 0!
        Me.ProgramIDFooter.Name = "ProgramIDFooter"
        Me.ProgramIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'ExportTransferTypeHeader
        '
        Me.ExportTransferTypeHeader.CanShrink = True
        Me.ExportTransferTypeHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label110, Me.Label48, Me.Label50, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label57, Me.Label58, Me.Label90, Me.lblVoucherExport, Me.Line46, Me.Line97, Me.Line98, Me.Label56, Me.Label94, Me.Line100, Me.lblVoucherTransfer, Me.Line111, Me.Line112, Me.Line113, Me.txtFamilyFeeProgramTotal, Me.txtVoucherProgramTotal, Me.Label109, Me.Line126, Me.txtExportTransferType_Header, Me.txtPageNumberFormat})
        Me.ExportTransferTypeHeader.DataField = "ExportTransferType"
        Me.ExportTransferTypeHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.ExportTransferTypeHeader.Height = 0.5833334!
        Me.ExportTransferTypeHeader.Name = "ExportTransferTypeHeader"
        Me.ExportTransferTypeHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Label110
        '
        Me.Label110.Height = 0.1666667!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 0.08333334!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label110.Tag = "ExportTransferType=4"
        Me.Label110.Text = "SUMMARY BY SERVICE MONTH"
        Me.Label110.Top = 0.375!
        Me.Label110.Width = 2.875!
        '
        'Label48
        '
        Me.Label48.Height = 0.2916667!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.04166668!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label48.Tag = "ExportTransferType=3"
        Me.Label48.Text = "FAMILY" & vbCrLf & "ID"
        Me.Label48.Top = 0.25!
        Me.Label48.Width = 0.4583333!
        '
        'Label50
        '
        Me.Label50.Height = 0.2916667!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.5416667!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label50.Tag = "ExportTransferType=3"
        Me.Label50.Text = "CHILD" & vbCrLf & "ID"
        Me.Label50.Top = 0.25!
        Me.Label50.Width = 0.4583333!
        '
        'Label51
        '
        Me.Label51.Height = 0.2916667!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 2.791667!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label51.Tag = "ExportTransferType=3"
        Me.Label51.Text = "PROVIDER" & vbCrLf & "NAME"
        Me.Label51.Top = 0.25!
        Me.Label51.Width = 1.75!
        '
        'Label52
        '
        Me.Label52.Height = 0.2916667!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 4.583333!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label52.Tag = "ExportTransferType=3"
        Me.Label52.Text = "PARENT" & vbCrLf & "FEE"
        Me.Label52.Top = 0.25!
        Me.Label52.Width = 0.5833333!
        '
        'Label53
        '
        Me.Label53.Height = 0.2916667!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 5.208333!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label53.Tag = "ExportTransferType=3"
        Me.Label53.Text = "VOUCHER" & vbCrLf & "AMT"
        Me.Label53.Top = 0.25!
        Me.Label53.Width = 0.7083333!
        '
        'Label54
        '
        Me.Label54.Height = 0.2916667!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 5.958333!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label54.Tag = "ExportTransferType=3"
        Me.Label54.Text = "START/" & vbCrLf & "STOP"
        Me.Label54.Top = 0.25!
        Me.Label54.Width = 0.625!
        '
        'Label57
        '
        Me.Label57.Height = 0.2916667!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 6.625!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label57.Tag = "ExportTransferType=3"
        Me.Label57.Text = "EXPORT" & vbCrLf & "DATE"
        Me.Label57.Top = 0.25!
        Me.Label57.Width = 0.625!
        '
        'Label58
        '
        Me.Label58.Height = 0.2916667!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 7.291667!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label58.Tag = "ExportTransferType=3"
        Me.Label58.Text = "VOUCHER" & vbCrLf & "NUMBER"
        Me.Label58.Top = 0.25!
        Me.Label58.Width = 0.625!
        '
        'Label90
        '
        Me.Label90.Height = 0.2916667!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 1.041667!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label90.Tag = "ExportTransferType=3"
        Me.Label90.Text = "CHILD" & vbCrLf & "NAME"
        Me.Label90.Top = 0.25!
        Me.Label90.Width = 1.708333!
        '
        'lblVoucherExport
        '
        Me.lblVoucherExport.Height = 0.1666667!
        Me.lblVoucherExport.HyperLink = Nothing
        Me.lblVoucherExport.Left = 0.04166668!
        Me.lblVoucherExport.Name = "lblVoucherExport"
        Me.lblVoucherExport.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblVoucherExport.Tag = "ExportTransferType=1"
        Me.lblVoucherExport.Text = "VOUCHERS EXPORTED"
        Me.lblVoucherExport.Top = 0.04166668!
        Me.lblVoucherExport.Width = 1.958333!
        '
        'Line46
        '
        Me.Line46.Height = 0!
        Me.Line46.Left = 0.04166668!
        Me.Line46.LineWeight = 0!
        Me.Line46.Name = "Line46"
        Me.Line46.Tag = "ExportTransferType=2"
        Me.Line46.Top = 0.2083333!
        Me.Line46.Width = 7.916667!
        Me.Line46.X1 = 0.04166668!
        Me.Line46.X2 = 7.958333!
        Me.Line46.Y1 = 0.2083333!
        Me.Line46.Y2 = 0.2083333!
        '
        'Line97
        '
        Me.Line97.Height = 0!
        Me.Line97.Left = 0.04166668!
        Me.Line97.LineWeight = 0!
        Me.Line97.Name = "Line97"
        Me.Line97.Tag = "ExportTransferType=3"
        Me.Line97.Top = 0.25!
        Me.Line97.Width = 7.916667!
        Me.Line97.X1 = 0.04166668!
        Me.Line97.X2 = 7.958333!
        Me.Line97.Y1 = 0.25!
        Me.Line97.Y2 = 0.25!
        '
        'Line98
        '
        Me.Line98.Height = 0!
        Me.Line98.Left = 0.04166668!
        Me.Line98.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line98.LineWeight = 0!
        Me.Line98.Name = "Line98"
        Me.Line98.Tag = "ExportTransferType=3"
        Me.Line98.Top = 0.5416667!
        Me.Line98.Width = 7.916667!
        Me.Line98.X1 = 0.04166668!
        Me.Line98.X2 = 7.958333!
        Me.Line98.Y1 = 0.5416667!
        Me.Line98.Y2 = 0.5416667!
        '
        'Label56
        '
        Me.Label56.Height = 0.2916667!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 7.958333!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label56.Tag = "ExportTransferType=2"
        Me.Label56.Text = "TRANSFER" & vbCrLf & "+FROM/-TO"
        Me.Label56.Top = 0.25!
        Me.Label56.Width = 1.75!
        '
        'Label94
        '
        Me.Label94.Height = 0.2916667!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 9.75!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label94.Tag = "ExportTransferType=2"
        Me.Label94.Text = "TRANSFER" & vbCrLf & "DATE"
        Me.Label94.Top = 0.25!
        Me.Label94.Width = 0.7083333!
        '
        'Line100
        '
        Me.Line100.Height = 0!
        Me.Line100.Left = 7.958333!
        Me.Line100.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line100.LineWeight = 0!
        Me.Line100.Name = "Line100"
        Me.Line100.Tag = "ExportTransferType=2"
        Me.Line100.Top = 0.5416667!
        Me.Line100.Width = 2.541667!
        Me.Line100.X1 = 7.958333!
        Me.Line100.X2 = 10.5!
        Me.Line100.Y1 = 0.5416667!
        Me.Line100.Y2 = 0.5416667!
        '
        'lblVoucherTransfer
        '
        Me.lblVoucherTransfer.Height = 0.1666667!
        Me.lblVoucherTransfer.HyperLink = Nothing
        Me.lblVoucherTransfer.Left = 0.04166668!
        Me.lblVoucherTransfer.Name = "lblVoucherTransfer"
        Me.lblVoucherTransfer.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblVoucherTransfer.Tag = "ExportTransferType=2"
        Me.lblVoucherTransfer.Text = "VOUCHERS TRANSFERRED"
        Me.lblVoucherTransfer.Top = 0.04166668!
        Me.lblVoucherTransfer.Width = 1.958333!
        '
        'Line111
        '
        Me.Line111.Height = 0.2500001!
        Me.Line111.Left = 0.04166668!
        Me.Line111.LineWeight = 0!
        Me.Line111.Name = "Line111"
        Me.Line111.Tag = "ExportTransferType=4"
        Me.Line111.Top = 0.3333333!
        Me.Line111.Width = 0!
        Me.Line111.X1 = 0.04166668!
        Me.Line111.X2 = 0.04166668!
        Me.Line111.Y1 = 0.3333333!
        Me.Line111.Y2 = 0.5833334!
        '
        'Line112
        '
        Me.Line112.Height = 0!
        Me.Line112.Left = 0.04166668!
        Me.Line112.LineWeight = 0!
        Me.Line112.Name = "Line112"
        Me.Line112.Tag = "ExportTransferType=4"
        Me.Line112.Top = 0.3333333!
        Me.Line112.Width = 2.958333!
        Me.Line112.X1 = 0.04166668!
        Me.Line112.X2 = 3.0!
        Me.Line112.Y1 = 0.3333333!
        Me.Line112.Y2 = 0.3333333!
        '
        'Line113
        '
        Me.Line113.Height = 0.2500001!
        Me.Line113.Left = 3.0!
        Me.Line113.LineWeight = 0!
        Me.Line113.Name = "Line113"
        Me.Line113.Tag = "ExportTransferType=4"
        Me.Line113.Top = 0.3333333!
        Me.Line113.Width = 0!
        Me.Line113.X1 = 3.0!
        Me.Line113.X2 = 3.0!
        Me.Line113.Y1 = 0.3333333!
        Me.Line113.Y2 = 0.5833334!
        '
        'txtFamilyFeeProgramTotal
        '
        Me.txtFamilyFeeProgramTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFamilyFeeProgramTotal.DataField = "FamilyFeeTotal"
        Me.txtFamilyFeeProgramTotal.Height = 0.1666667!
        Me.txtFamilyFeeProgramTotal.Left = 4.583333!
        Me.txtFamilyFeeProgramTotal.Name = "txtFamilyFeeProgramTotal"
        Me.txtFamilyFeeProgramTotal.OutputFormat = resources.GetString("txtFamilyFeeProgramTotal.OutputFormat")
        Me.txtFamilyFeeProgramTotal.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtFamilyFeeProgramTotal.Tag = "ExportTransferType=4"
        Me.txtFamilyFeeProgramTotal.Text = "FamilyFeeTotal"
        Me.txtFamilyFeeProgramTotal.Top = 0.04166668!
        Me.txtFamilyFeeProgramTotal.Width = 0.5833333!
        '
        'txtVoucherProgramTotal
        '
        Me.txtVoucherProgramTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtVoucherProgramTotal.DataField = "VoucherTotal"
        Me.txtVoucherProgramTotal.Height = 0.1666667!
        Me.txtVoucherProgramTotal.Left = 5.208333!
        Me.txtVoucherProgramTotal.Name = "txtVoucherProgramTotal"
        Me.txtVoucherProgramTotal.OutputFormat = resources.GetString("txtVoucherProgramTotal.OutputFormat")
        Me.txtVoucherProgramTotal.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.txtVoucherProgramTotal.Tag = "ExportTransferType=4"
        Me.txtVoucherProgramTotal.Text = "VoucherTotal"
        Me.txtVoucherProgramTotal.Top = 0.04166668!
        Me.txtVoucherProgramTotal.Width = 0.7083333!
        '
        'Label109
        '
        Me.Label109.Height = 0.1666667!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 0.04166668!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label109.Tag = "ExportTransferType=4"
        Me.Label109.Text = "TOTALS - ADJUSTED FOR CLAIM"
        Me.Label109.Top = 0.04166668!
        Me.Label109.Width = 1.958333!
        '
        'Line126
        '
        Me.Line126.Height = 0!
        Me.Line126.Left = 7.958333!
        Me.Line126.LineWeight = 0!
        Me.Line126.Name = "Line126"
        Me.Line126.Tag = "ExportTransferType=2"
        Me.Line126.Top = 0.25!
        Me.Line126.Width = 2.541667!
        Me.Line126.X1 = 7.958333!
        Me.Line126.X2 = 10.5!
        Me.Line126.Y1 = 0.25!
        Me.Line126.Y2 = 0.25!
        '
        'txtExportTransferType_Header
        '
        Me.txtExportTransferType_Header.DataField = "ExportTransferType"
        Me.txtExportTransferType_Header.Height = 0.1666667!
        Me.txtExportTransferType_Header.Left = 3.688!
        Me.txtExportTransferType_Header.Name = "txtExportTransferType_Header"
        Me.txtExportTransferType_Header.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtExportTransferType_Header.Tag = ""
        Me.txtExportTransferType_Header.Text = "ExportTransferType"
        Me.txtExportTransferType_Header.Top = 0.333!
        Me.txtExportTransferType_Header.Visible = False
        Me.txtExportTransferType_Header.Width = 1.0!
        '
        'txtPageNumberFormat
        '
        Me.txtPageNumberFormat.Height = 0.167!
        Me.txtPageNumberFormat.Left = 6.333!
        Me.txtPageNumberFormat.Name = "txtPageNumberFormat"
        Me.txtPageNumberFormat.OutputFormat = resources.GetString("txtPageNumberFormat.OutputFormat")
        Me.txtPageNumberFormat.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtPageNumberFormat.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txtPageNumberFormat.Tag = "ExportTransferType=3"
        Me.txtPageNumberFormat.Text = "PageNumber"
        Me.txtPageNumberFormat.Top = 0.042!
        Me.txtPageNumberFormat.Width = 1.583!
        '
        'ExportTransferTypeFooter
        '
        Me.ExportTransferTypeFooter.CanShrink = True
        Me.ExportTransferTypeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label104, Me.Label114, Me.Line115, Me.Line116, Me.Line117, Me.txtSummaryTotal, Me.txtFamilyFeeSubTotal, Me.txtVoucherSubTotal, Me.Line102, Me.Line103, Me.txtExportTransferType_Footer})
        Me.ExportTransferTypeFooter.Height = 0.2917!
        Me.ExportTransferTypeFooter.KeepTogether = True
        Me.ExportTransferTypeFooter.Name = "ExportTransferTypeFooter"
        '
        'Label104
        '
        Me.Label104.Height = 0.1666667!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 0.04166668!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label104.Tag = "ExportTransferType=3"
        Me.Label104.Text = "SUBTOTAL"
        Me.Label104.Top = 0.08333334!
        Me.Label104.Width = 1.958333!
        '
        'Label114
        '
        Me.Label114.Height = 0.1666667!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 0.08333334!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label114.Tag = "ExportTransferType=4"
        Me.Label114.Text = "TOTAL"
        Me.Label114.Top = 0.04166668!
        Me.Label114.Width = 1.25!
        '
        'Line115
        '
        Me.Line115.Height = 0.25!
        Me.Line115.Left = 0.04166668!
        Me.Line115.LineWeight = 0!
        Me.Line115.Name = "Line115"
        Me.Line115.Tag = "ExportTransferType=4"
        Me.Line115.Top = 0!
        Me.Line115.Width = 0!
        Me.Line115.X1 = 0.04166668!
        Me.Line115.X2 = 0.04166668!
        Me.Line115.Y1 = 0!
        Me.Line115.Y2 = 0.25!
        '
        'Line116
        '
        Me.Line116.Height = 0!
        Me.Line116.Left = 0.04166668!
        Me.Line116.LineWeight = 0!
        Me.Line116.Name = "Line116"
        Me.Line116.Tag = "ExportTransferType=4"
        Me.Line116.Top = 0.25!
        Me.Line116.Width = 2.958333!
        Me.Line116.X1 = 0.04166668!
        Me.Line116.X2 = 3.0!
        Me.Line116.Y1 = 0.25!
        Me.Line116.Y2 = 0.25!
        '
        'Line117
        '
        Me.Line117.Height = 0.25!
        Me.Line117.Left = 3.0!
        Me.Line117.LineWeight = 0!
        Me.Line117.Name = "Line117"
        Me.Line117.Tag = "ExportTransferType=4"
        Me.Line117.Top = 0!
        Me.Line117.Width = 0!
        Me.Line117.X1 = 3.0!
        Me.Line117.X2 = 3.0!
        Me.Line117.Y1 = 0!
        Me.Line117.Y2 = 0.25!
        '
        'txtSummaryTotal
        '
        Me.txtSummaryTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtSummaryTotal.DataField = "VoucherAmount"
        Me.txtSummaryTotal.Height = 0.1666667!
        Me.txtSummaryTotal.Left = 1.958333!
        Me.txtSummaryTotal.Name = "txtSummaryTotal"
        Me.txtSummaryTotal.OutputFormat = resources.GetString("txtSummaryTotal.OutputFormat")
        Me.txtSummaryTotal.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtSummaryTotal.SummaryGroup = "ExportTransferTypeHeader"
        Me.txtSummaryTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtSummaryTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtSummaryTotal.Tag = "ExportTransferType=4"
        Me.txtSummaryTotal.Text = "=Sum([VoucherAmount])"
        Me.txtSummaryTotal.Top = 0.04166668!
        Me.txtSummaryTotal.Width = 1.0!
        '
        'txtFamilyFeeSubTotal
        '
        Me.txtFamilyFeeSubTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFamilyFeeSubTotal.DataField = "FamilyFeeAmount"
        Me.txtFamilyFeeSubTotal.Height = 0.1666667!
        Me.txtFamilyFeeSubTotal.Left = 4.583333!
        Me.txtFamilyFeeSubTotal.Name = "txtFamilyFeeSubTotal"
        Me.txtFamilyFeeSubTotal.OutputFormat = resources.GetString("txtFamilyFeeSubTotal.OutputFormat")
        Me.txtFamilyFeeSubTotal.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtFamilyFeeSubTotal.SummaryGroup = "ExportTransferTypeHeader"
        Me.txtFamilyFeeSubTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.None
        Me.txtFamilyFeeSubTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtFamilyFeeSubTotal.Tag = "ExportTransferType=3"
        Me.txtFamilyFeeSubTotal.Text = "=Sum([FamilyFeeAmount])"
        Me.txtFamilyFeeSubTotal.Top = 0.08333334!
        Me.txtFamilyFeeSubTotal.Width = 0.5833333!
        '
        'txtVoucherSubTotal
        '
        Me.txtVoucherSubTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtVoucherSubTotal.DataField = "VoucherAmount"
        Me.txtVoucherSubTotal.Height = 0.1666667!
        Me.txtVoucherSubTotal.Left = 5.208333!
        Me.txtVoucherSubTotal.Name = "txtVoucherSubTotal"
        Me.txtVoucherSubTotal.OutputFormat = resources.GetString("txtVoucherSubTotal.OutputFormat")
        Me.txtVoucherSubTotal.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtVoucherSubTotal.SummaryGroup = "ExportTransferTypeHeader"
        Me.txtVoucherSubTotal.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.None
        Me.txtVoucherSubTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtVoucherSubTotal.Tag = "ExportTransferType=3"
        Me.txtVoucherSubTotal.Text = "=Sum([VoucherAmount])"
        Me.txtVoucherSubTotal.Top = 0.08333334!
        Me.txtVoucherSubTotal.Width = 0.7083333!
        '
        'Line102
        '
        Me.Line102.Height = 0!
        Me.Line102.Left = 0.04166668!
        Me.Line102.LineWeight = 0!
        Me.Line102.Name = "Line102"
        Me.Line102.Tag = "ExportTransferType=3"
        Me.Line102.Top = 0.04166668!
        Me.Line102.Width = 10.41666!
        Me.Line102.X1 = 0.04166668!
        Me.Line102.X2 = 10.45833!
        Me.Line102.Y1 = 0.04166668!
        Me.Line102.Y2 = 0.04166668!
        '
        'Line103
        '
        Me.Line103.Height = 0!
        Me.Line103.Left = 0.04166668!
        Me.Line103.LineWeight = 0!
        Me.Line103.Name = "Line103"
        Me.Line103.Tag = "ExportTransferType=3"
        Me.Line103.Top = 0.08333334!
        Me.Line103.Width = 10.41666!
        Me.Line103.X1 = 0.04166668!
        Me.Line103.X2 = 10.45833!
        Me.Line103.Y1 = 0.08333334!
        Me.Line103.Y2 = 0.08333334!
        '
        'txtExportTransferType_Footer
        '
        Me.txtExportTransferType_Footer.DataField = "ExportTransferType"
        Me.txtExportTransferType_Footer.Height = 0.1666667!
        Me.txtExportTransferType_Footer.Left = 3.333333!
        Me.txtExportTransferType_Footer.Name = "txtExportTransferType_Footer"
        Me.txtExportTransferType_Footer.Style = "background-color: #80FFFF; color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtExportTransferType_Footer.Tag = ""
        Me.txtExportTransferType_Footer.Text = "ExportTransferType"
        Me.txtExportTransferType_Footer.Top = 0.08333334!
        Me.txtExportTransferType_Footer.Visible = False
        Me.txtExportTransferType_Footer.Width = 1.0!
        '
        'ReportMonthID
        '
        Me.ReportMonthID.DataField = "ReportMonthID"
        Me.ReportMonthID.Height = 0!
        Me.ReportMonthID.Name = "ReportMonthID"
        '
        'ReportMonthIDFooter
        '
        Me.ReportMonthIDFooter.Height = 0!
        Me.ReportMonthIDFooter.Name = "ReportMonthIDFooter"
        Me.ReportMonthIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'FiscalVoucherExportTransferReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFiscalVoucherExportAndTransfer]"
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
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ReportMonthID)
        Me.Sections.Add(Me.ProgramIDHeader)
        Me.Sections.Add(Me.ExportTransferTypeHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.ExportTransferTypeFooter)
        Me.Sections.Add(Me.ProgramIDFooter)
        Me.Sections.Add(Me.ReportMonthIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonthYearHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSummaryMonthTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSummaryMonthYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServiceMonthYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExportDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransferDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransferProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExportTransferType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVoucherExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVoucherTransfer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyFeeProgramTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherProgramTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExportTransferType_Header, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNumberFormat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSummaryTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyFeeSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExportTransferType_Footer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtSummaryMonthTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSummaryMonthYear As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtParentFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVoucherTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtServiceMonthYear As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtExportDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVoucherNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTransferDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lnSummary1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lnSummary2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtTransferProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtExportTransferType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtMonthYearHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ProgramIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ExportTransferTypeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ExportTransferTypeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVoucherExport As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line46 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line97 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line98 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line100 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblVoucherTransfer As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label110 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line111 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line112 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line113 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtFamilyFeeProgramTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVoucherProgramTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line126 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtExportTransferType_Header As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label114 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line115 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line116 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line117 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtSummaryTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyFeeSubTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVoucherSubTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line102 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line103 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtExportTransferType_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPageNumberFormat As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportMonthID As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ReportMonthIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
