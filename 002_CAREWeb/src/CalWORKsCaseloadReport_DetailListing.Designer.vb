<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CalWORKsCaseloadReport_DetailListing
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalWORKsCaseloadReport_DetailListing))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVoucherID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonthsOfService = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFirstName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMemberID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDayCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.txtPrintDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtLineDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.MonthYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblChildID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtMonthYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.MonthYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblChildCount = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lbmemberID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblChildName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFamilyName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFamilyID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVoucherID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblMonthsOfService = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblProgramID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblDayCount = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonthsOfService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemberID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDayCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLineDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonthYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbmemberID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVoucherID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMonthsOfService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDayCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtSpecialistName, Me.txtMonthsOfService, Me.txtDayCount, Me.txtVoucherID, Me.txtFirstName, Me.txtTotal, Me.txtFamilyName, Me.txtMemberID, Me.txtFamilyID, Me.txtProgramID, Me.TextBox1})
        Me.Detail1.Height = 0.1666667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.DataField = "SpecialistName"
        Me.txtSpecialistName.Height = 0.1666667!
        Me.txtSpecialistName.Left = 5.333!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtSpecialistName.Tag = ""
        Me.txtSpecialistName.Text = "SpecialistName"
        Me.txtSpecialistName.Top = 2.793968E-09!
        Me.txtSpecialistName.Width = 1.5!
        '
        'txtVoucherID
        '
        Me.txtVoucherID.DataField = "VoucherID"
        Me.txtVoucherID.Height = 0.1666667!
        Me.txtVoucherID.Left = 5.333!
        Me.txtVoucherID.Name = "txtVoucherID"
        Me.txtVoucherID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtVoucherID.Tag = ""
        Me.txtVoucherID.Text = "VoucherID"
        Me.txtVoucherID.Top = 0.0!
        Me.txtVoucherID.Width = 1.177999!
        '
        'txtMonthsOfService
        '
        Me.txtMonthsOfService.DataField = "MonthYear"
        Me.txtMonthsOfService.Height = 0.1666667!
        Me.txtMonthsOfService.Left = 5.333!
        Me.txtMonthsOfService.Name = "txtMonthsOfService"
        Me.txtMonthsOfService.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtMonthsOfService.Tag = ""
        Me.txtMonthsOfService.Text = "MonthsOfService"
        Me.txtMonthsOfService.Top = 0.0!
        Me.txtMonthsOfService.Width = 0.9583333!
        '
        'txtFirstName
        '
        Me.txtFirstName.DataField = "ChildName"
        Me.txtFirstName.Height = 0.1666667!
        Me.txtFirstName.Left = 1.105!
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtFirstName.Tag = ""
        Me.txtFirstName.Text = "ChildName"
        Me.txtFirstName.Top = 0.0!
        Me.txtFirstName.Width = 1.562333!
        '
        'txtTotal
        '
        Me.txtTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtTotal.DataField = "Total"
        Me.txtTotal.Height = 0.1666667!
        Me.txtTotal.Left = 7.344!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.OutputFormat = "$#,##0.00"
        Me.txtTotal.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set:" &
    " 1"
        Me.txtTotal.Tag = ""
        Me.txtTotal.Text = "Total"
        Me.txtTotal.Top = 0.0!
        Me.txtTotal.Width = 0.6559995!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 3.562!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 0.0!
        Me.txtFamilyName.Width = 1.718!
        '
        'txtMemberID
        '
        Me.txtMemberID.DataField = "ChildID"
        Me.txtMemberID.Height = 0.1666667!
        Me.txtMemberID.Left = 0.458!
        Me.txtMemberID.Name = "txtMemberID"
        Me.txtMemberID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtMemberID.Tag = ""
        Me.txtMemberID.Text = "ChildID"
        Me.txtMemberID.Top = 0.0!
        Me.txtMemberID.Width = 0.5416667!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 2.708!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.0!
        Me.txtFamilyID.Width = 0.7916667!
        '
        'txtProgramID
        '
        Me.txtProgramID.DataField = "ProgramID"
        Me.txtProgramID.Height = 0.1666667!
        Me.txtProgramID.Left = 6.563!
        Me.txtProgramID.Name = "txtProgramID"
        Me.txtProgramID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtProgramID.Tag = ""
        Me.txtProgramID.Text = "ProgramID"
        Me.txtProgramID.Top = 0.0!
        Me.txtProgramID.Width = 0.7190002!
        '
        'txtDayCount
        '
        Me.txtDayCount.DataField = "DayCount"
        Me.txtDayCount.Height = 0.1666667!
        Me.txtDayCount.Left = 5.333!
        Me.txtDayCount.Name = "txtDayCount"
        Me.txtDayCount.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtDayCount.Tag = ""
        Me.txtDayCount.Text = "DayCount"
        Me.txtDayCount.Top = 0.0!
        Me.txtDayCount.Visible = False
        Me.txtDayCount.Width = 0.9583333!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.TextBox1.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox1.SummaryGroup = "MonthYearHeader"
        Me.TextBox1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 0.343!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPrintDate, Me.ReportInfo1, Me.Label15, Me.Line4})
        Me.PageFooter.Height = 0.1666667!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtPrintDate
        '
        Me.txtPrintDate.Height = 0.1666667!
        Me.txtPrintDate.Left = 0.0!
        Me.txtPrintDate.Name = "txtPrintDate"
        Me.txtPrintDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtPrintDate.Tag = ""
        Me.txtPrintDate.Text = "=Format(Date(),""Short Date"") & "" "" & Format(Time(),""Medium Time"")"
        Me.txtPrintDate.Top = 0.01!
        Me.txtPrintDate.Width = 2.927!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo1.Height = 0.1663333!
        Me.ReportInfo1.Left = 6.093!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-family: Times New Roman; font-size: 8pt; font-style: italic; text-align: rig" &
    "ht; ddo-char-set: 1"
        Me.ReportInfo1.Top = 0.01!
        Me.ReportInfo1.Width = 1.907333!
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.823!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: nor" &
    "mal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.016!
        Me.Label15.Width = 1.3021!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.003!
        Me.Line4.Width = 8.0!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 8.0!
        Me.Line4.Y1 = 0.003!
        Me.Line4.Y2 = 0.003!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label481, Me.Label1, Me.Label2, Me.Label3, Me.Label4})
        Me.ReportHeader.Height = 0.6045!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label481
        '
        Me.Label481.Height = 0.2916667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 0.0!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "CalWORKs Detail Listing"
        Me.Label481.Top = 0.0!
        Me.Label481.Width = 3.0!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtLineDescription, Me.Line3, Me.Line2})
        Me.GroupHeader1.DataField = "Description"
        Me.GroupHeader1.Height = 0.3640833!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'txtLineDescription
        '
        Me.txtLineDescription.DataField = "Description"
        Me.txtLineDescription.DistinctField = ""
        Me.txtLineDescription.Height = 0.242!
        Me.txtLineDescription.Left = 0.05100012!
        Me.txtLineDescription.Name = "txtLineDescription"
        Me.txtLineDescription.Style = "color: Black; font-size: 8.25pt; font-style: italic; white-space: inherit; ddo-ch" &
    "ar-set: 0; ddo-wrap-mode: inherit"
        Me.txtLineDescription.SummaryGroup = ""
        Me.txtLineDescription.Text = "Description"
        Me.txtLineDescription.Top = 0.07!
        Me.txtLineDescription.Width = 7.635!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 3.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.312!
        Me.Line3.Width = 8.0!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 8.0!
        Me.Line3.Y1 = 0.312!
        Me.Line3.Y2 = 0.312!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 3.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.07!
        Me.Line2.Width = 8.0!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 8.0!
        Me.Line2.Y1 = 0.07!
        Me.Line2.Y2 = 0.07!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'MonthYearHeader
        '
        Me.MonthYearHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblChildID, Me.txtMonthYear})
        Me.MonthYearHeader.DataField = "MonthYear"
        Me.MonthYearHeader.Height = 0.2213334!
        Me.MonthYearHeader.Name = "MonthYearHeader"
        Me.MonthYearHeader.Tag = ""
        '
        'lblChildID
        '
        Me.lblChildID.DataField = ""
        Me.lblChildID.Height = 0.169!
        Me.lblChildID.HyperLink = Nothing
        Me.lblChildID.Left = 0.104!
        Me.lblChildID.Name = "lblChildID"
        Me.lblChildID.Style = "color: Black; font-size: 8pt; ddo-char-set: 1"
        Me.lblChildID.Text = "Period:"
        Me.lblChildID.Top = 0.0!
        Me.lblChildID.Width = 0.4590001!
        '
        'txtMonthYear
        '
        Me.txtMonthYear.DataField = "MonthYear"
        Me.txtMonthYear.DistinctField = ""
        Me.txtMonthYear.Height = 0.1666667!
        Me.txtMonthYear.Left = 0.563!
        Me.txtMonthYear.Name = "txtMonthYear"
        Me.txtMonthYear.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtMonthYear.SummaryGroup = ""
        Me.txtMonthYear.Tag = ""
        Me.txtMonthYear.Text = "MonthYear"
        Me.txtMonthYear.Top = 0.0!
        Me.txtMonthYear.Width = 1.448!
        '
        'MonthYearFooter
        '
        Me.MonthYearFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblChildCount, Me.txtChildCount})
        Me.MonthYearFooter.Height = 0.1770833!
        Me.MonthYearFooter.Name = "MonthYearFooter"
        '
        'lblChildCount
        '
        Me.lblChildCount.DataField = ""
        Me.lblChildCount.Height = 0.169!
        Me.lblChildCount.HyperLink = Nothing
        Me.lblChildCount.Left = 0.05100012!
        Me.lblChildCount.Name = "lblChildCount"
        Me.lblChildCount.Style = "color: Black; font-size: 8pt; ddo-char-set: 1"
        Me.lblChildCount.Text = "Child Count:"
        Me.lblChildCount.Top = 0.0!
        Me.lblChildCount.Width = 0.6989999!
        '
        'txtChildCount
        '
        Me.txtChildCount.DataField = "ChildID"
        Me.txtChildCount.DistinctField = "ChildID"
        Me.txtChildCount.Height = 0.1666667!
        Me.txtChildCount.Left = 0.7500001!
        Me.txtChildCount.Name = "txtChildCount"
        Me.txtChildCount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtChildCount.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
        Me.txtChildCount.SummaryGroup = "MonthYearHeader"
        Me.txtChildCount.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtChildCount.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtChildCount.Tag = ""
        Me.txtChildCount.Text = "ChildID"
        Me.txtChildCount.Top = 0.0!
        Me.txtChildCount.Width = 0.5416667!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblMonthsOfService, Me.lblDayCount, Me.lbmemberID, Me.lblChildName, Me.lblFamilyName, Me.lblFamilyID, Me.lblTotal, Me.lblSpecialistName, Me.lblVoucherID, Me.txtBox, Me.lblProgramID, Me.Line1})
        Me.GroupHeader2.Height = 0.1898333!
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'lbmemberID
        '
        Me.lbmemberID.DataField = ""
        Me.lbmemberID.Height = 0.169!
        Me.lbmemberID.HyperLink = Nothing
        Me.lbmemberID.Left = 0.458!
        Me.lbmemberID.Name = "lbmemberID"
        Me.lbmemberID.Style = "color: Black; font-size: 8.25pt; font-weight: bold; ddo-char-set: 0"
        Me.lbmemberID.Text = "ChildID"
        Me.lbmemberID.Top = 0.0!
        Me.lbmemberID.Width = 0.5420001!
        '
        'lblChildName
        '
        Me.lblChildName.DataField = ""
        Me.lblChildName.Height = 0.169!
        Me.lblChildName.HyperLink = Nothing
        Me.lblChildName.Left = 1.104!
        Me.lblChildName.Name = "lblChildName"
        Me.lblChildName.Style = "color: Black; font-size: 8.25pt; font-weight: bold; ddo-char-set: 0"
        Me.lblChildName.Text = "Child Name"
        Me.lblChildName.Top = 0.0!
        Me.lblChildName.Width = 1.563!
        '
        'lblFamilyName
        '
        Me.lblFamilyName.DataField = ""
        Me.lblFamilyName.Height = 0.169!
        Me.lblFamilyName.HyperLink = Nothing
        Me.lblFamilyName.Left = 3.562!
        Me.lblFamilyName.Name = "lblFamilyName"
        Me.lblFamilyName.Style = "color: Black; font-size: 8.25pt; font-weight: bold; ddo-char-set: 0"
        Me.lblFamilyName.Text = "Family Name"
        Me.lblFamilyName.Top = 0.0!
        Me.lblFamilyName.Width = 0.7079997!
        '
        'lblFamilyID
        '
        Me.lblFamilyID.DataField = ""
        Me.lblFamilyID.Height = 0.169!
        Me.lblFamilyID.HyperLink = Nothing
        Me.lblFamilyID.Left = 2.708!
        Me.lblFamilyID.Name = "lblFamilyID"
        Me.lblFamilyID.Style = "color: Black; font-size: 8.25pt; font-weight: bold; ddo-char-set: 0"
        Me.lblFamilyID.Text = "FamilyID"
        Me.lblFamilyID.Top = 0.0!
        Me.lblFamilyID.Width = 0.792!
        '
        'lblTotal
        '
        Me.lblTotal.DataField = ""
        Me.lblTotal.Height = 0.169!
        Me.lblTotal.HyperLink = Nothing
        Me.lblTotal.Left = 7.344!
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Style = "color: Black; font-size: 8.25pt; font-weight: bold; ddo-char-set: 0"
        Me.lblTotal.Text = "Total"
        Me.lblTotal.Top = 0.0!
        Me.lblTotal.Width = 0.5420002!
        '
        'lblSpecialistName
        '
        Me.lblSpecialistName.DataField = ""
        Me.lblSpecialistName.Height = 0.169!
        Me.lblSpecialistName.HyperLink = Nothing
        Me.lblSpecialistName.Left = 5.333!
        Me.lblSpecialistName.Name = "lblSpecialistName"
        Me.lblSpecialistName.Style = "color: Black; font-size: 8.25pt; font-weight: bold; ddo-char-set: 0"
        Me.lblSpecialistName.Text = "Specialist Name"
        Me.lblSpecialistName.Top = 0.0!
        Me.lblSpecialistName.Width = 0.9259995!
        '
        'lblVoucherID
        '
        Me.lblVoucherID.DataField = ""
        Me.lblVoucherID.Height = 0.169!
        Me.lblVoucherID.HyperLink = Nothing
        Me.lblVoucherID.Left = 5.333!
        Me.lblVoucherID.Name = "lblVoucherID"
        Me.lblVoucherID.Style = "color: Black; font-size: 8.25pt; font-weight: bold; ddo-char-set: 0"
        Me.lblVoucherID.Text = "VoucherID"
        Me.lblVoucherID.Top = 0.0!
        Me.lblVoucherID.Width = 1.178!
        '
        'txtBox
        '
        Me.txtBox.DataField = "Box"
        Me.txtBox.DistinctField = ""
        Me.txtBox.Height = 0.1666667!
        Me.txtBox.Left = 1.676!
        Me.txtBox.Name = "txtBox"
        Me.txtBox.Style = "background-color: Pink; color: Black; font-size: 8.25pt; font-weight: bold; text-a" &
    "lign: left; ddo-char-set: 0"
        Me.txtBox.SummaryGroup = ""
        Me.txtBox.Tag = ""
        Me.txtBox.Text = "Box"
        Me.txtBox.Top = 0.0!
        Me.txtBox.Visible = False
        Me.txtBox.Width = 0.7083333!
        '
        'lblMonthsOfService
        '
        Me.lblMonthsOfService.DataField = ""
        Me.lblMonthsOfService.Height = 0.169!
        Me.lblMonthsOfService.HyperLink = Nothing
        Me.lblMonthsOfService.Left = 5.333!
        Me.lblMonthsOfService.Name = "lblMonthsOfService"
        Me.lblMonthsOfService.Style = "color: Black; font-size: 8.25pt; font-weight: bold; ddo-char-set: 1"
        Me.lblMonthsOfService.Text = "Months of Service"
        Me.lblMonthsOfService.Top = 0.0!
        Me.lblMonthsOfService.Width = 1.064!
        '
        'lblProgramID
        '
        Me.lblProgramID.DataField = ""
        Me.lblProgramID.Height = 0.169!
        Me.lblProgramID.HyperLink = Nothing
        Me.lblProgramID.Left = 6.563!
        Me.lblProgramID.Name = "lblProgramID"
        Me.lblProgramID.Style = "color: Black; font-size: 8.25pt; font-weight: bold; ddo-char-set: 0"
        Me.lblProgramID.Text = "ProgramID"
        Me.lblProgramID.Top = 0.0!
        Me.lblProgramID.Width = 0.7190002!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.169!
        Me.Line1.Width = 8.0!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 8.0!
        Me.Line1.Y1 = 0.169!
        Me.Line1.Y2 = 0.169!
        '
        'lblDayCount
        '
        Me.lblDayCount.Height = 0.169!
        Me.lblDayCount.HyperLink = Nothing
        Me.lblDayCount.Left = 5.333!
        Me.lblDayCount.Name = "lblDayCount"
        Me.lblDayCount.Style = "color: Black; font-size: 8.25pt; font-weight: bold; ddo-char-set: 1"
        Me.lblDayCount.Text = "Number of Days"
        Me.lblDayCount.Top = 0.0!
        Me.lblDayCount.Visible = False
        Me.lblDayCount.Width = 1.064!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Label1
        '
        Me.Label1.DataField = "ContractingAgency"
        Me.Label1.Height = 0.2396666!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.771!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "ContractingAgency"
        Me.Label1.Top = 0.292!
        Me.Label1.Width = 3.0!
        '
        'Label2
        '
        Me.Label2.Height = 0.24!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Contracting Agency:"
        Me.Label2.Top = 0.292!
        Me.Label2.Width = 1.771!
        '
        'Label3
        '
        Me.Label3.DataField = "ReportMonthYear"
        Me.Label3.Height = 0.2396667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.713!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "ReportMonthYear"
        Me.Label3.Top = 0.292!
        Me.Label3.Width = 1.094!
        '
        'Label4
        '
        Me.Label4.Height = 0.24!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.942!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Report Month/Year:"
        Me.Label4.Top = 0.292!
        Me.Label4.Width = 1.771!
        '
        'OleDBDataSource1
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCalWORKsCaseload_DetailListing]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.MonthYearHeader)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.MonthYearFooter)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonthsOfService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemberID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDayCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLineDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonthYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbmemberID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVoucherID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMonthsOfService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDayCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtFirstName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtVoucherID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtMemberID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtMonthsOfService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents txtPrintDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtLineDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents MonthYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents lblChildID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents MonthYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtMonthYear As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblChildCount As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents lbmemberID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblChildName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFamilyName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFamilyID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblSpecialistName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblProgramID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblMonthsOfService As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVoucherID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtDayCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblDayCount As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
