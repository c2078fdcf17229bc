<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VoucherExportFileSummaryReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: THE FOLLOWING PROCEDURE IS REQUIRED BY THE ACTIVE REPORTS DESIGNER
    'IT CAN BE MODIFIED USING THE ACTIVE REPORTS DESIGNER
    'DO NOT MODIFY IT USING THE CODE EDITOR.

	<System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VoucherExportFileSummaryReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtCaseNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtExportDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtExportRange = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Text11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExportDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExportRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label10, Me.Label16})
        Me.PageHeader.Name = "PageHeader"
        '
        'Label0
        '
        Me.Label0.Height = 0.1666667!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.7083333!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Case Number"
        Me.Label0.Top = 0.0!
        Me.Label0.Width = 0.7916667!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.5!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Provider ID"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 0.5833333!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.125!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Provider Name"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 1.875!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Child ID"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 0.4166667!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.5!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Child Name"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 1.875!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 7.219!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Total"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 0.6560001!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Export Date"
        Me.Label10.Top = 0.0!
        Me.Label10.Width = 0.6666667!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 6.375!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = "For Month Of"
        Me.Label16.Top = 0.0!
        Me.Label16.Width = 0.8439999!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCaseNumber, Me.txtProviderID, Me.txtProviderName, Me.txtChildID, Me.txtChildName, Me.txtTotal, Me.txtExportDate, Me.Text13})
        Me.Detail1.Height = 0.2083333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtCaseNumber
        '
        Me.txtCaseNumber.DataField = "CaseNumber"
        Me.txtCaseNumber.Height = 0.1666667!
        Me.txtCaseNumber.Left = 0.7083333!
        Me.txtCaseNumber.Name = "txtCaseNumber"
        Me.txtCaseNumber.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtCaseNumber.Tag = ""
        Me.txtCaseNumber.Text = "CaseNumber"
        Me.txtCaseNumber.Top = 0.0!
        Me.txtCaseNumber.Width = 0.7916667!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.1666667!
        Me.txtProviderID.Left = 1.5!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 0.0!
        Me.txtProviderID.Width = 0.5833333!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 2.125!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.0!
        Me.txtProviderName.Width = 1.875!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 4.0!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.0!
        Me.txtChildID.Width = 0.4166667!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 4.5!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 1.875!
        '
        'txtTotal
        '
        Me.txtTotal.DataField = "Total"
        Me.txtTotal.Height = 0.1666667!
        Me.txtTotal.Left = 7.208333!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.OutputFormat = resources.GetString("txtTotal.OutputFormat")
        Me.txtTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.txtTotal.Tag = ""
        Me.txtTotal.Text = "Total"
        Me.txtTotal.Top = 0.0!
        Me.txtTotal.Width = 0.6666667!
        '
        'txtExportDate
        '
        Me.txtExportDate.DataField = "ExportDate"
        Me.txtExportDate.Height = 0.1666667!
        Me.txtExportDate.Left = 0.0!
        Me.txtExportDate.Name = "txtExportDate"
        Me.txtExportDate.OutputFormat = resources.GetString("txtExportDate.OutputFormat")
        Me.txtExportDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtExportDate.Tag = ""
        Me.txtExportDate.Text = "ExportDate"
        Me.txtExportDate.Top = 0.0!
        Me.txtExportDate.Width = 0.6666667!
        '
        'Text13
        '
        Me.Text13.DataField = "MonthOf"
        Me.Text13.Height = 0.1666667!
        Me.Text13.Left = 6.375!
        Me.Text13.Name = "Text13"
        Me.Text13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.Text13.Tag = ""
        Me.Text13.Text = "MonthOf"
        Me.Text13.Top = 0.0!
        Me.Text13.Width = 0.84375!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Height = 0.292!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.txtExportRange})
        Me.ReportHeader.Height = 0.625!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.25!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Voucher Export File Summary Report"
        Me.lblTitle.Top = 0.0!
        Me.lblTitle.Width = 7.5!
        '
        'txtExportRange
        '
        Me.txtExportRange.DataField = "DateRange"
        Me.txtExportRange.Height = 0.1666667!
        Me.txtExportRange.Left = 0.0!
        Me.txtExportRange.Name = "txtExportRange"
        Me.txtExportRange.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtExportRange.Tag = ""
        Me.txtExportRange.Text = "=""Exported between "" & [Forms]![frptVoucherExportFileSummary]![txtStartDate] & "" " &
    "and "" & [Forms]![frptVoucherExportFileSummary]![txtStopDate]"
        Me.txtExportRange.Top = 0.25!
        Me.txtExportRange.Width = 7.5!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text11, Me.Label12})
        Me.ReportFooter.Height = 0.3020833!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Text11
        '
        Me.Text11.DataField = "Total"
        Me.Text11.Height = 0.1666667!
        Me.Text11.Left = 6.333333!
        Me.Text11.Name = "Text11"
        Me.Text11.OutputFormat = resources.GetString("Text11.OutputFormat")
        Me.Text11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: right"
        Me.Text11.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text11.Tag = ""
        Me.Text11.Text = "=Sum([Total])"
        Me.Text11.Top = 0.08333334!
        Me.Text11.Width = 1.541667!
        '
        'Label12
        '
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.041667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Total"
        Me.Label12.Top = 0.08333334!
        Me.Label12.Width = 1.291667!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0313499!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.04933333!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 5.88535!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.04933333!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.611225!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.04266666!
        Me.Label119.Width = 0.7565833!
        '
        'VoucherExportFileSummaryReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptVoucherExportFileSummary]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.9167!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExportDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExportRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtCaseNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtExportDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtExportRange As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Text11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
