''' <summary>
''' Builds a paged ActiveReports section report of payment rows read from the qrptPaymentSummary
''' query through an OLE DB source, grouped by ProgramID with per-program subtotals and a grand
''' total. InitializeComponent lays out every section and control and registers the sections in
''' print order: report header, empty page header, an all-rows total group, the ProgramID group,
''' detail, the two group footers, page footer and report footer. At run time DataInitialize first
''' adds four display-only fields. FetchData then runs for each row, defaulting empty infant and
''' school-age counts and filling those display fields before the detail row binds. Detail boxes
''' read the display fields, while footer subtotals read the raw ones.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class PaymentSummaryReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Height 0 with no controls, so nothing repeats at the top of each page; the title lives in
    ''' ReportHeader and prints once.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    ''' <summary>
    ''' InitializeComponent also assigns the OLE DB data source, so a caller that wants other data
    ''' must set DataSource after construction.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Adds no cleanup of its own and only forwards to the base report.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChildDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PaymentSummaryReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSSN = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtInfant = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtInfantCost = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSchoolAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSchoolAgeCost = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMonthName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label314 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line315 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line316 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ProgramIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label223 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label225 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label226 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line229 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label230 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label232 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label233 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label234 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label235 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label236 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line237 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line238 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label239 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line247 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label302 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label309 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtLedgerStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label311 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtLedgerStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line323 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label243 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label244 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label242 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProgramIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line254 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label273 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label274 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDistinctFamilyCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSumInfant = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSumInfantTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSumSchoolAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSumSchoolTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSumChildCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSumTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDistinctInfantCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDistinctSchoolAgeCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCountChildCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSumFamilyFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportTotalHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ReportTotalFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lnGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInfant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInfantCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSchoolAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSchoolAgeCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonthName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLedgerStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLedgerStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDistinctFamilyCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSumInfant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSumInfantTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSumSchoolAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSumSchoolTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSumChildCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSumTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDistinctInfantCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDistinctSchoolAgeCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCountChildCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSumFamilyFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtParentName, Me.txtSSN, Me.txtInfant, Me.txtInfantCost, Me.txtSchoolAge, Me.txtSchoolAgeCost, Me.txtChildCount, Me.txtTotal, Me.txtMonthName, Me.txtFamilyFee})
        Me.Detail.Height = 0.21875!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtParentName
        '
        Me.txtParentName.DataField = "ParentName"
        Me.txtParentName.Height = 0.1666667!
        Me.txtParentName.Left = 0.083!
        Me.txtParentName.Name = "txtParentName"
        Me.txtParentName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: left; ddo-char-set: 1"
        Me.txtParentName.Tag = ""
        Me.txtParentName.Text = "ParentName"
        Me.txtParentName.Top = 0!
        Me.txtParentName.Width = 1.334!
        '
        'txtSSN
        '
        Me.txtSSN.DataField = "SSN"
        Me.txtSSN.Height = 0.1666667!
        Me.txtSSN.Left = 1.5!
        Me.txtSSN.Name = "txtSSN"
        Me.txtSSN.OutputFormat = resources.GetString("txtSSN.OutputFormat")
        Me.txtSSN.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: left; ddo-char-set: 1"
        Me.txtSSN.Tag = ""
        Me.txtSSN.Text = "SSN"
        Me.txtSSN.Top = 0!
        Me.txtSSN.Width = 0.9169999!
        '
        'txtInfant
        '
        Me.txtInfant.DataField = "InfantDisplay"
        Me.txtInfant.Height = 0.1666667!
        Me.txtInfant.Left = 2.458!
        Me.txtInfant.Name = "txtInfant"
        Me.txtInfant.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.txtInfant.Tag = ""
        Me.txtInfant.Text = "InfantDisplay"
        Me.txtInfant.Top = 0!
        Me.txtInfant.Width = 0.4900827!
        '
        'txtInfantCost
        '
        Me.txtInfantCost.DataField = "InfantTotalDisplay"
        Me.txtInfantCost.Height = 0.1666667!
        Me.txtInfantCost.Left = 3.0!
        Me.txtInfantCost.Name = "txtInfantCost"
        Me.txtInfantCost.OutputFormat = resources.GetString("txtInfantCost.OutputFormat")
        Me.txtInfantCost.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: right; ddo-char-set: 1"
        Me.txtInfantCost.Tag = ""
        Me.txtInfantCost.Text = "InfantTotalDisplay"
        Me.txtInfantCost.Top = 0.0!
        Me.txtInfantCost.Width = 0.7083328!
        '
        'txtSchoolAge
        '
        Me.txtSchoolAge.DataField = "SchoolAgeDisplay"
        Me.txtSchoolAge.Height = 0.1666667!
        Me.txtSchoolAge.Left = 3.823!
        Me.txtSchoolAge.Name = "txtSchoolAge"
        Me.txtSchoolAge.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.txtSchoolAge.Tag = ""
        Me.txtSchoolAge.Text = "SchoolAgeDisplay"
        Me.txtSchoolAge.Top = 0!
        Me.txtSchoolAge.Width = 0.4895833!
        '
        'txtSchoolAgeCost
        '
        Me.txtSchoolAgeCost.DataField = "SchoolTotalDisplay"
        Me.txtSchoolAgeCost.Height = 0.1666667!
        Me.txtSchoolAgeCost.Left = 4.333!
        Me.txtSchoolAgeCost.Name = "txtSchoolAgeCost"
        Me.txtSchoolAgeCost.OutputFormat = resources.GetString("txtSchoolAgeCost.OutputFormat")
        Me.txtSchoolAgeCost.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: right; ddo-char-set: 1"
        Me.txtSchoolAgeCost.Tag = ""
        Me.txtSchoolAgeCost.Text = "SchoolTotalDisplay"
        Me.txtSchoolAgeCost.Top = 0.0!
        Me.txtSchoolAgeCost.Width = 0.7400002!
        '
        'txtChildCount
        '
        Me.txtChildCount.DataField = "ChildCount"
        Me.txtChildCount.Height = 0.1666667!
        Me.txtChildCount.Left = 5.167!
        Me.txtChildCount.Name = "txtChildCount"
        Me.txtChildCount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: center; ddo-char-set: 1"
        Me.txtChildCount.Tag = ""
        Me.txtChildCount.Text = "ChildCount"
        Me.txtChildCount.Top = 0!
        Me.txtChildCount.Width = 0.4895833!
        '
        'txtTotal
        '
        Me.txtTotal.DataField = "Total"
        Me.txtTotal.Height = 0.1666667!
        Me.txtTotal.Left = 6.458!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.OutputFormat = resources.GetString("txtTotal.OutputFormat")
        Me.txtTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: right; ddo-char-set: 1"
        Me.txtTotal.Tag = ""
        Me.txtTotal.Text = "Total"
        Me.txtTotal.Top = 0!
        Me.txtTotal.Width = 0.75!
        '
        'txtMonthName
        '
        Me.txtMonthName.DataField = "MonthName"
        Me.txtMonthName.Height = 0.1666667!
        Me.txtMonthName.Left = 7.25!
        Me.txtMonthName.Name = "txtMonthName"
        Me.txtMonthName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: right; ddo-char-set: 1"
        Me.txtMonthName.Tag = ""
        Me.txtMonthName.Text = "MonthName"
        Me.txtMonthName.Top = 0!
        Me.txtMonthName.Width = 0.75!
        '
        'txtFamilyFee
        '
        Me.txtFamilyFee.DataField = "FamilyFee"
        Me.txtFamilyFee.Height = 0.1666667!
        Me.txtFamilyFee.Left = 5.719!
        Me.txtFamilyFee.Name = "txtFamilyFee"
        Me.txtFamilyFee.OutputFormat = resources.GetString("txtFamilyFee.OutputFormat")
        Me.txtFamilyFee.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: right; ddo-char-set: 1"
        Me.txtFamilyFee.Tag = ""
        Me.txtFamilyFee.Text = "FamilyFee"
        Me.txtFamilyFee.Top = 0!
        Me.txtFamilyFee.Width = 0.7083333!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Label119})
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 0!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
            "ont-weight: normal; text-align: left"
        Me.ReportInfo2.Top = 0!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 4.917!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
            "ont-weight: normal; text-align: right"
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 3.083!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label314, Me.Line315, Me.Line316})
        Me.ReportHeader.Height = 0.375!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label314
        '
        Me.Label314.Height = 0.2916667!
        Me.Label314.HyperLink = Nothing
        Me.Label314.Left = 0!
        Me.Label314.Name = "Label314"
        Me.Label314.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label314.Tag = ""
        Me.Label314.Text = "Payment Summary Report"
        Me.Label314.Top = 0!
        Me.Label314.Width = 3.166667!
        '
        'Line315
        '
        Me.Line315.Height = 0!
        Me.Line315.Left = 0!
        Me.Line315.LineColor = System.Drawing.Color.Navy
        Me.Line315.LineWeight = 2.0!
        Me.Line315.Name = "Line315"
        Me.Line315.Tag = ""
        Me.Line315.Top = 0.2916667!
        Me.Line315.Width = 8.0!
        Me.Line315.X1 = 0!
        Me.Line315.X2 = 8.0!
        Me.Line315.Y1 = 0.2916667!
        Me.Line315.Y2 = 0.2916667!
        '
        'Line316
        '
        Me.Line316.Height = 0!
        Me.Line316.Left = 0!
        Me.Line316.LineColor = System.Drawing.Color.Navy
        Me.Line316.LineWeight = 2.0!
        Me.Line316.Name = "Line316"
        Me.Line316.Tag = ""
        Me.Line316.Top = 0.3333333!
        Me.Line316.Width = 8.0!
        Me.Line316.X1 = 0!
        Me.Line316.X2 = 8.0!
        Me.Line316.Y1 = 0.3333333!
        Me.Line316.Y2 = 0.3333333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'ProgramIDHeader
        '
        Me.ProgramIDHeader.CanGrow = False
        Me.ProgramIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label223, Me.Label225, Me.Label226, Me.Label227, Me.Line229, Me.Label230, Me.Label231, Me.Label232, Me.Label233, Me.Label234, Me.Label235, Me.Label236, Me.Line237, Me.Line238, Me.Label239, Me.Line247, Me.txtProgramName, Me.Label302, Me.Label309, Me.txtLedgerStartDate, Me.Label311, Me.txtLedgerStopDate, Me.Line323, Me.Label243, Me.Label244, Me.Label242})
        Me.ProgramIDHeader.DataField = "ProgramID"
        Me.ProgramIDHeader.Height = 0.9576!
        Me.ProgramIDHeader.KeepTogether = True
        Me.ProgramIDHeader.Name = "ProgramIDHeader"
        '
        'Label223
        '
        Me.Label223.Height = 0.1666667!
        Me.Label223.HyperLink = Nothing
        Me.Label223.Left = 0!
        Me.Label223.Name = "Label223"
        Me.Label223.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
            ": 1"
        Me.Label223.Tag = ""
        Me.Label223.Text = "Payment Summary Report for Program"
        Me.Label223.Top = 0!
        Me.Label223.Width = 2.0!
        '
        'Label225
        '
        Me.Label225.Height = 0.1666667!
        Me.Label225.HyperLink = Nothing
        Me.Label225.Left = 0.08333334!
        Me.Label225.Name = "Label225"
        Me.Label225.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
            "et: 1"
        Me.Label225.Tag = ""
        Me.Label225.Text = "Parent"
        Me.Label225.Top = 0.5416667!
        Me.Label225.Width = 2.333333!
        '
        'Label226
        '
        Me.Label226.Height = 0.1666667!
        Me.Label226.HyperLink = Nothing
        Me.Label226.Left = 0.08333334!
        Me.Label226.Name = "Label226"
        Me.Label226.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
            ": 1"
        Me.Label226.Tag = ""
        Me.Label226.Text = "Name"
        Me.Label226.Top = 0.7083333!
        Me.Label226.Width = 1.333333!
        '
        'Label227
        '
        Me.Label227.Height = 0.1666667!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 1.5!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
            ": 1"
        Me.Label227.Tag = ""
        Me.Label227.Text = "SSN"
        Me.Label227.Top = 0.7083333!
        Me.Label227.Width = 0.9166667!
        '
        'Line229
        '
        Me.Line229.Height = 0!
        Me.Line229.Left = 0.08333334!
        Me.Line229.LineWeight = 0!
        Me.Line229.Name = "Line229"
        Me.Line229.Tag = ""
        Me.Line229.Top = 0.625!
        Me.Line229.Width = 0.9583336!
        Me.Line229.X1 = 0.08333334!
        Me.Line229.X2 = 1.041667!
        Me.Line229.Y1 = 0.625!
        Me.Line229.Y2 = 0.625!
        '
        'Label230
        '
        Me.Label230.Height = 0.2916667!
        Me.Label230.HyperLink = Nothing
        Me.Label230.Left = 2.458333!
        Me.Label230.Name = "Label230"
        Me.Label230.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
            "et: 1"
        Me.Label230.Tag = ""
        Me.Label230.Text = "Infant and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Preschool"
        Me.Label230.Top = 0.4166667!
        Me.Label230.Width = 1.25!
        '
        'Label231
        '
        Me.Label231.Height = 0.1666667!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 2.458333!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
            "et: 1"
        Me.Label231.Tag = ""
        Me.Label231.Text = "#Children"
        Me.Label231.Top = 0.7083333!
        Me.Label231.Width = 0.51!
        '
        'Label232
        '
        Me.Label232.Height = 0.1666667!
        Me.Label232.HyperLink = Nothing
        Me.Label232.Left = 3.0!
        Me.Label232.Name = "Label232"
        Me.Label232.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
            "t: 1"
        Me.Label232.Tag = ""
        Me.Label232.Text = "Cost"
        Me.Label232.Top = 0.7083333!
        Me.Label232.Width = 0.7083333!
        '
        'Label233
        '
        Me.Label233.Height = 0.1666667!
        Me.Label233.HyperLink = Nothing
        Me.Label233.Left = 3.822917!
        Me.Label233.Name = "Label233"
        Me.Label233.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
            "et: 1"
        Me.Label233.Tag = ""
        Me.Label233.Text = "School-Age"
        Me.Label233.Top = 0.5416667!
        Me.Label233.Width = 1.25!
        '
        'Label234
        '
        Me.Label234.Height = 0.1666667!
        Me.Label234.HyperLink = Nothing
        Me.Label234.Left = 3.822917!
        Me.Label234.Name = "Label234"
        Me.Label234.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
            "et: 1"
        Me.Label234.Tag = ""
        Me.Label234.Text = "#Children"
        Me.Label234.Top = 0.7083333!
        Me.Label234.Width = 0.51!
        '
        'Label235
        '
        Me.Label235.Height = 0.1666667!
        Me.Label235.HyperLink = Nothing
        Me.Label235.Left = 4.35!
        Me.Label235.Name = "Label235"
        Me.Label235.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
            ": 1"
        Me.Label235.Tag = ""
        Me.Label235.Text = "Cost"
        Me.Label235.Top = 0.7083333!
        Me.Label235.Width = 0.72!
        '
        'Label236
        '
        Me.Label236.Height = 0.1666667!
        Me.Label236.HyperLink = Nothing
        Me.Label236.Left = 5.166667!
        Me.Label236.Name = "Label236"
        Me.Label236.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
            "et: 1"
        Me.Label236.Tag = ""
        Me.Label236.Text = "Totals"
        Me.Label236.Top = 0.5416667!
        Me.Label236.Width = 2.041667!
        '
        'Line237
        '
        Me.Line237.Height = 0!
        Me.Line237.Left = 6.375!
        Me.Line237.LineWeight = 0!
        Me.Line237.Name = "Line237"
        Me.Line237.Tag = ""
        Me.Line237.Top = 0.625!
        Me.Line237.Width = 0.833333!
        Me.Line237.X1 = 6.375!
        Me.Line237.X2 = 7.208333!
        Me.Line237.Y1 = 0.625!
        Me.Line237.Y2 = 0.625!
        '
        'Line238
        '
        Me.Line238.Height = 0!
        Me.Line238.Left = 5.166667!
        Me.Line238.LineWeight = 0!
        Me.Line238.Name = "Line238"
        Me.Line238.Tag = ""
        Me.Line238.Top = 0.625!
        Me.Line238.Width = 0.791666!
        Me.Line238.X1 = 5.166667!
        Me.Line238.X2 = 5.958333!
        Me.Line238.Y1 = 0.625!
        Me.Line238.Y2 = 0.625!
        '
        'Label239
        '
        Me.Label239.Height = 0.1666667!
        Me.Label239.HyperLink = Nothing
        Me.Label239.Left = 5.166667!
        Me.Label239.Name = "Label239"
        Me.Label239.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
            "et: 1"
        Me.Label239.Tag = ""
        Me.Label239.Text = "#Children"
        Me.Label239.Top = 0.7083333!
        Me.Label239.Width = 0.4895833!
        '
        'Line247
        '
        Me.Line247.Height = 0!
        Me.Line247.Left = 0!
        Me.Line247.LineWeight = 0!
        Me.Line247.Name = "Line247"
        Me.Line247.Tag = ""
        Me.Line247.Top = 0.9166667!
        Me.Line247.Width = 8.0!
        Me.Line247.X1 = 0!
        Me.Line247.X2 = 8.0!
        Me.Line247.Y1 = 0.9166667!
        Me.Line247.Y2 = 0.9166667!
        '
        'txtProgramName
        '
        Me.txtProgramName.DataField = "ProgramName"
        Me.txtProgramName.Height = 0.1666667!
        Me.txtProgramName.Left = 2.0!
        Me.txtProgramName.Name = "txtProgramName"
        Me.txtProgramName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
            "lign: left"
        Me.txtProgramName.Tag = ""
        Me.txtProgramName.Text = "ProgramName"
        Me.txtProgramName.Top = 0!
        Me.txtProgramName.Width = 3.625!
        '
        'Label302
        '
        Me.Label302.Height = 0.1666667!
        Me.Label302.HyperLink = Nothing
        Me.Label302.Left = 5.71875!
        Me.Label302.Name = "Label302"
        Me.Label302.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
            "t: 1"
        Me.Label302.Tag = ""
        Me.Label302.Text = "Parent Fee"
        Me.Label302.Top = 0.7083333!
        Me.Label302.Width = 0.7083333!
        '
        'Label309
        '
        Me.Label309.Height = 0.1666667!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
            ": 1"
        Me.Label309.Tag = ""
        Me.Label309.Text = "Payments made from "
        Me.Label309.Top = 0.1666667!
        Me.Label309.Width = 1.125!
        '
        'txtLedgerStartDate
        '
        Me.txtLedgerStartDate.DataField = "LedgerStartDate"
        Me.txtLedgerStartDate.Height = 0.1666667!
        Me.txtLedgerStartDate.Left = 1.125!
        Me.txtLedgerStartDate.Name = "txtLedgerStartDate"
        Me.txtLedgerStartDate.OutputFormat = resources.GetString("txtLedgerStartDate.OutputFormat")
        Me.txtLedgerStartDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
            "align: left"
        Me.txtLedgerStartDate.Tag = ""
        Me.txtLedgerStartDate.Text = "LedgerStartDate"
        Me.txtLedgerStartDate.Top = 0.1666667!
        Me.txtLedgerStartDate.Width = 0.5833333!
        '
        'Label311
        '
        Me.Label311.Height = 0.1666667!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 1.708333!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
            ": 1"
        Me.Label311.Tag = ""
        Me.Label311.Text = "through"
        Me.Label311.Top = 0.1666667!
        Me.Label311.Width = 0.4583333!
        '
        'txtLedgerStopDate
        '
        Me.txtLedgerStopDate.DataField = "LedgerStopDate"
        Me.txtLedgerStopDate.Height = 0.1666667!
        Me.txtLedgerStopDate.Left = 2.166667!
        Me.txtLedgerStopDate.Name = "txtLedgerStopDate"
        Me.txtLedgerStopDate.OutputFormat = resources.GetString("txtLedgerStopDate.OutputFormat")
        Me.txtLedgerStopDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
            "align: left"
        Me.txtLedgerStopDate.Tag = ""
        Me.txtLedgerStopDate.Text = "LedgerStopDate"
        Me.txtLedgerStopDate.Top = 0.1666667!
        Me.txtLedgerStopDate.Width = 0.6666667!
        '
        'Line323
        '
        Me.Line323.Height = 0!
        Me.Line323.Left = 1.458333!
        Me.Line323.LineWeight = 0!
        Me.Line323.Name = "Line323"
        Me.Line323.Tag = ""
        Me.Line323.Top = 0.625!
        Me.Line323.Width = 0.958334!
        Me.Line323.X1 = 1.458333!
        Me.Line323.X2 = 2.416667!
        Me.Line323.Y1 = 0.625!
        Me.Line323.Y2 = 0.625!
        '
        'Label243
        '
        Me.Label243.Height = 0.1666667!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 7.25!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
            "et: 1"
        Me.Label243.Tag = ""
        Me.Label243.Text = "Month of"
        Me.Label243.Top = 0.5420001!
        Me.Label243.Width = 0.7395833!
        '
        'Label244
        '
        Me.Label244.Height = 0.1666667!
        Me.Label244.HyperLink = Nothing
        Me.Label244.Left = 7.25!
        Me.Label244.Name = "Label244"
        Me.Label244.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
            "et: 1"
        Me.Label244.Tag = ""
        Me.Label244.Text = "Care"
        Me.Label244.Top = 0.7086667!
        Me.Label244.Width = 0.7395833!
        '
        'Label242
        '
        Me.Label242.Height = 0.1666667!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 6.791667!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
            "t: 1"
        Me.Label242.Tag = ""
        Me.Label242.Text = "Cost"
        Me.Label242.Top = 0.7086667!
        Me.Label242.Width = 0.4166667!
        '
        'ProgramIDFooter
        '
        Me.ProgramIDFooter.CanGrow = False
        Me.ProgramIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line254, Me.Label273, Me.Label274, Me.txtDistinctFamilyCount, Me.txtSumInfant, Me.txtSumInfantTotal, Me.txtSumSchoolAge, Me.txtSumSchoolTotal, Me.txtSumChildCount, Me.txtSumTotal, Me.txtDistinctInfantCount, Me.txtDistinctSchoolAgeCount, Me.txtCountChildCount, Me.txtSumFamilyFee})
        Me.ProgramIDFooter.Height = 0.5106667!
        Me.ProgramIDFooter.KeepTogether = True
        Me.ProgramIDFooter.Name = "ProgramIDFooter"
        Me.ProgramIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Line254
        '
        Me.Line254.Height = 0!
        Me.Line254.Left = 0!
        Me.Line254.LineWeight = 0!
        Me.Line254.Name = "Line254"
        Me.Line254.Tag = ""
        Me.Line254.Top = 0.05233334!
        Me.Line254.Width = 8.0!
        Me.Line254.X1 = 0!
        Me.Line254.X2 = 8.0!
        Me.Line254.Y1 = 0.05233334!
        Me.Line254.Y2 = 0.05233334!
        '
        'Label273
        '
        Me.Label273.Height = 0.1666667!
        Me.Label273.HyperLink = Nothing
        Me.Label273.Left = 0.08333334!
        Me.Label273.Name = "Label273"
        Me.Label273.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label273.Tag = ""
        Me.Label273.Text = "Totals:"
        Me.Label273.Top = 0.094!
        Me.Label273.Width = 1.208333!
        '
        'Label274
        '
        Me.Label274.Height = 0.1666667!
        Me.Label274.HyperLink = Nothing
        Me.Label274.Left = 0.08333334!
        Me.Label274.Name = "Label274"
        Me.Label274.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label274.Tag = ""
        Me.Label274.Text = "Unduplicated counts:"
        Me.Label274.Top = 0.344!
        Me.Label274.Width = 1.208333!
        '
        'txtDistinctFamilyCount
        '
        Me.txtDistinctFamilyCount.DataField = "DistinctFamilyCount"
        Me.txtDistinctFamilyCount.Height = 0.1666667!
        Me.txtDistinctFamilyCount.Left = 1.5!
        Me.txtDistinctFamilyCount.Name = "txtDistinctFamilyCount"
        Me.txtDistinctFamilyCount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
            "align: left"
        Me.txtDistinctFamilyCount.Tag = ""
        Me.txtDistinctFamilyCount.Text = "DistinctFamilyCount"
        Me.txtDistinctFamilyCount.Top = 0.344!
        Me.txtDistinctFamilyCount.Width = 0.7083333!
        '
        'txtSumInfant
        '
        Me.txtSumInfant.DataField = "Infant"
        Me.txtSumInfant.Height = 0.1666667!
        Me.txtSumInfant.Left = 2.457639!
        Me.txtSumInfant.Name = "txtSumInfant"
        Me.txtSumInfant.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
            "lign: center"
        Me.txtSumInfant.SummaryGroup = "ProgramIDHeader"
        Me.txtSumInfant.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtSumInfant.Tag = ""
        Me.txtSumInfant.Text = "=Sum([InFant])"
        Me.txtSumInfant.Top = 0.094!
        Me.txtSumInfant.Width = 0.4680555!
        '
        'txtSumInfantTotal
        '
        Me.txtSumInfantTotal.DataField = "InfantTotal"
        Me.txtSumInfantTotal.Height = 0.1666667!
        Me.txtSumInfantTotal.Left = 2.957639!
        Me.txtSumInfantTotal.Name = "txtSumInfantTotal"
        Me.txtSumInfantTotal.OutputFormat = resources.GetString("txtSumInfantTotal.OutputFormat")
        Me.txtSumInfantTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
            "lign: right"
        Me.txtSumInfantTotal.SummaryGroup = "ProgramIDHeader"
        Me.txtSumInfantTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtSumInfantTotal.Tag = ""
        Me.txtSumInfantTotal.Text = "=Sum([InfantTotal])"
        Me.txtSumInfantTotal.Top = 0.094!
        Me.txtSumInfantTotal.Width = 0.75!
        '
        'txtSumSchoolAge
        '
        Me.txtSumSchoolAge.DataField = "SchoolAge"
        Me.txtSumSchoolAge.Height = 0.1666667!
        Me.txtSumSchoolAge.Left = 3.822917!
        Me.txtSumSchoolAge.Name = "txtSumSchoolAge"
        Me.txtSumSchoolAge.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
            "lign: center"
        Me.txtSumSchoolAge.SummaryGroup = "ProgramIDHeader"
        Me.txtSumSchoolAge.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtSumSchoolAge.Tag = ""
        Me.txtSumSchoolAge.Text = "=Sum([SchoolAge])"
        Me.txtSumSchoolAge.Top = 0.094!
        Me.txtSumSchoolAge.Width = 0.4895833!
        '
        'txtSumSchoolTotal
        '
        Me.txtSumSchoolTotal.DataField = "SchoolTotal"
        Me.txtSumSchoolTotal.Height = 0.1666667!
        Me.txtSumSchoolTotal.Left = 4.333!
        Me.txtSumSchoolTotal.Name = "txtSumSchoolTotal"
        Me.txtSumSchoolTotal.OutputFormat = resources.GetString("txtSumSchoolTotal.OutputFormat")
        Me.txtSumSchoolTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
            "lign: right"
        Me.txtSumSchoolTotal.SummaryGroup = "ProgramIDHeader"
        Me.txtSumSchoolTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtSumSchoolTotal.Tag = ""
        Me.txtSumSchoolTotal.Text = "=Sum([SchoolTotal])"
        Me.txtSumSchoolTotal.Top = 0.094!
        Me.txtSumSchoolTotal.Width = 0.7400002!
        '
        'txtSumChildCount
        '
        Me.txtSumChildCount.DataField = "ChildCount"
        Me.txtSumChildCount.Height = 0.1666667!
        Me.txtSumChildCount.Left = 5.166667!
        Me.txtSumChildCount.Name = "txtSumChildCount"
        Me.txtSumChildCount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
            "align: center"
        Me.txtSumChildCount.SummaryGroup = "ProgramIDHeader"
        Me.txtSumChildCount.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtSumChildCount.Tag = ""
        Me.txtSumChildCount.Text = "=Sum([ChildCount])"
        Me.txtSumChildCount.Top = 0.094!
        Me.txtSumChildCount.Width = 0.4895833!
        '
        'txtSumTotal
        '
        Me.txtSumTotal.DataField = "Total"
        Me.txtSumTotal.Height = 0.1666667!
        Me.txtSumTotal.Left = 6.457639!
        Me.txtSumTotal.Name = "txtSumTotal"
        Me.txtSumTotal.OutputFormat = resources.GetString("txtSumTotal.OutputFormat")
        Me.txtSumTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
            "lign: right"
        Me.txtSumTotal.SummaryGroup = "ProgramIDHeader"
        Me.txtSumTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtSumTotal.Tag = ""
        Me.txtSumTotal.Text = "=Sum([Total])"
        Me.txtSumTotal.Top = 0.094!
        Me.txtSumTotal.Width = 0.75!
        '
        'txtDistinctInfantCount
        '
        Me.txtDistinctInfantCount.DataField = "DistinctInfantCount"
        Me.txtDistinctInfantCount.Height = 0.1666667!
        Me.txtDistinctInfantCount.Left = 2.457639!
        Me.txtDistinctInfantCount.Name = "txtDistinctInfantCount"
        Me.txtDistinctInfantCount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
            "align: center"
        Me.txtDistinctInfantCount.Tag = ""
        Me.txtDistinctInfantCount.Text = "DistinctInfantCount"
        Me.txtDistinctInfantCount.Top = 0.344!
        Me.txtDistinctInfantCount.Width = 0.4895833!
        '
        'txtDistinctSchoolAgeCount
        '
        Me.txtDistinctSchoolAgeCount.DataField = "DistinctSchoolAgeCount"
        Me.txtDistinctSchoolAgeCount.Height = 0.1666667!
        Me.txtDistinctSchoolAgeCount.Left = 3.822917!
        Me.txtDistinctSchoolAgeCount.Name = "txtDistinctSchoolAgeCount"
        Me.txtDistinctSchoolAgeCount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
            "align: center"
        Me.txtDistinctSchoolAgeCount.Tag = ""
        Me.txtDistinctSchoolAgeCount.Text = "DistinctSchoolAgeCount"
        Me.txtDistinctSchoolAgeCount.Top = 0.344!
        Me.txtDistinctSchoolAgeCount.Width = 0.4895833!
        '
        'txtCountChildCount
        '
        Me.txtCountChildCount.DataField = "ChildCount"
        Me.txtCountChildCount.Height = 0.1666667!
        Me.txtCountChildCount.Left = 5.166667!
        Me.txtCountChildCount.Name = "txtCountChildCount"
        Me.txtCountChildCount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" &
            "align: center"
        Me.txtCountChildCount.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtCountChildCount.SummaryGroup = "ProgramIDHeader"
        Me.txtCountChildCount.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtCountChildCount.Tag = ""
        Me.txtCountChildCount.Text = "=Count([ChildCount])"
        Me.txtCountChildCount.Top = 0.344!
        Me.txtCountChildCount.Width = 0.4895833!
        '
        'txtSumFamilyFee
        '
        Me.txtSumFamilyFee.DataField = "FamilyFee"
        Me.txtSumFamilyFee.Height = 0.1666667!
        Me.txtSumFamilyFee.Left = 5.72!
        Me.txtSumFamilyFee.Name = "txtSumFamilyFee"
        Me.txtSumFamilyFee.OutputFormat = resources.GetString("txtSumFamilyFee.OutputFormat")
        Me.txtSumFamilyFee.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
            "lign: right"
        Me.txtSumFamilyFee.SummaryGroup = "ProgramIDHeader"
        Me.txtSumFamilyFee.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtSumFamilyFee.Tag = ""
        Me.txtSumFamilyFee.Text = "=Sum([FamilyFee])"
        Me.txtSumFamilyFee.Top = 0.094!
        Me.txtSumFamilyFee.Width = 0.7076389!
        '
        'ReportTotalHeader
        '
        Me.ReportTotalHeader.Height = 0!
        Me.ReportTotalHeader.Name = "ReportTotalHeader"
        '
        'ReportTotalFooter
        '
        Me.ReportTotalFooter.CanGrow = False
        Me.ReportTotalFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtGrandTotal, Me.lblGrandTotal, Me.lnGrandTotal})
        Me.ReportTotalFooter.Height = 0.3333!
        Me.ReportTotalFooter.KeepTogether = True
        Me.ReportTotalFooter.Name = "ReportTotalFooter"
        '
        'txtGrandTotal
        '
        Me.txtGrandTotal.CanGrow = False
        Me.txtGrandTotal.DataField = "Total"
        Me.txtGrandTotal.Height = 0.2083333!
        Me.txtGrandTotal.Left = 6.666667!
        Me.txtGrandTotal.Name = "txtGrandTotal"
        Me.txtGrandTotal.OutputFormat = resources.GetString("txtGrandTotal.OutputFormat")
        Me.txtGrandTotal.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-" &
            "align: right"
        Me.txtGrandTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtGrandTotal.Tag = ""
        Me.txtGrandTotal.Text = "=Sum([Total])"
        Me.txtGrandTotal.Top = 0.08333334!
        Me.txtGrandTotal.Width = 1.291667!
        '
        'lblGrandTotal
        '
        Me.lblGrandTotal.Height = 0.1979167!
        Me.lblGrandTotal.HyperLink = Nothing
        Me.lblGrandTotal.Left = 5.552!
        Me.lblGrandTotal.Name = "lblGrandTotal"
        Me.lblGrandTotal.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: right"
        Me.lblGrandTotal.Tag = ""
        Me.lblGrandTotal.Text = "Grand Total:"
        Me.lblGrandTotal.Top = 0.08333334!
        Me.lblGrandTotal.Width = 1.073!
        '
        'lnGrandTotal
        '
        Me.lnGrandTotal.Height = 0!
        Me.lnGrandTotal.Left = 5.625!
        Me.lnGrandTotal.LineWeight = 2.0!
        Me.lnGrandTotal.Name = "lnGrandTotal"
        Me.lnGrandTotal.Tag = ""
        Me.lnGrandTotal.Top = 0.04166668!
        Me.lnGrandTotal.Width = 2.34375!
        Me.lnGrandTotal.X1 = 5.625!
        Me.lnGrandTotal.X2 = 7.96875!
        Me.lnGrandTotal.Y1 = 0.04166668!
        Me.lnGrandTotal.Y2 = 0.04166668!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.621708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
            "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.01564166!
        Me.Label119.Width = 0.7565833!
        '
        'PaymentSummaryReport
        '
        Me.MasterReport = False
        ChildDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport" &
    "s2000.mdb"
        ChildDataSource1.SQL = "Select * from [qrptPaymentSummary]"
        Me.DataSource = ChildDataSource1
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
        Me.Sections.Add(Me.ReportTotalHeader)
        Me.Sections.Add(Me.ProgramIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ProgramIDFooter)
        Me.Sections.Add(Me.ReportTotalFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInfant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInfantCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSchoolAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSchoolAgeCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonthName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label226, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label233, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label235, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label236, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLedgerStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLedgerStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label273, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDistinctFamilyCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSumInfant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSumInfantTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSumSchoolAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSumSchoolTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSumChildCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSumTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDistinctInfantCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDistinctSchoolAgeCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCountChildCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSumFamilyFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Detail-row boxes; each Left matches its column heading in ProgramIDHeader, for example
    ''' txtInfant at 2.458 under the "#Children" label at 2.458333, so moving one means moving the
    ''' other.
    ''' </summary>
    Friend WithEvents txtParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSSN As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtInfant As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtInfantCost As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSchoolAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSchoolAgeCost As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtMonthName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' CanGrow is False, so the title and two navy rules stay within 0.375 inch.
    ''' </summary>
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label314 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line315 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line316 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Zero height and no controls, so it draws nothing of its own.
    ''' </summary>
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' Grouping is on ProgramID. Rows for one program must arrive together or that program splits
    ''' into several groups. The footer's NewPage.After gives each program its own page.
    ''' </summary>
    Private WithEvents ProgramIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Every subtotal here names ProgramIDHeader as its SummaryGroup, so each restarts at zero for
    ''' the next program; KeepTogether keeps the 0.51-inch block on one page.
    ''' </summary>
    Private WithEvents ProgramIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Prints "Page {PageNumber} of {PageCount}" at the left of the page footer, while ReportInfo1
    ''' prints the run date and time at the right.
    ''' </summary>
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    ''' <summary>
    ''' No DataField and zero height, so it forms one group around all rows and its footer prints
    ''' once, after the last program.
    ''' </summary>
    Private WithEvents ReportTotalHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Because ProgramIDFooter starts a new page after each program, this grand-total block prints
    ''' on the page after the last program's totals.
    ''' </summary>
    Private WithEvents ReportTotalFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line254 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label273 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label274 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The distinct-count boxes have no SummaryType, so they show the field as fetched, not an
    ''' aggregate. The source has to supply each program's count itself.
    ''' </summary>
    Private WithEvents txtDistinctFamilyCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSumInfant As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSumInfantTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSumSchoolAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSumSchoolTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Sums ChildCount per program, while txtCountChildCount below it counts rows; rows with
    ''' ChildCount 2, 1 and 3 show 6 here and 3 there.
    ''' </summary>
    Private WithEvents txtSumChildCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSumTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDistinctInfantCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDistinctSchoolAgeCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Counts rows with a ChildCount value, one per detail line, not the number of children.
    ''' </summary>
    Private WithEvents txtCountChildCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Sums the raw FamilyFee, the same field the detail row shows, so nothing is blanked before
    ''' summing.
    ''' </summary>
    Private WithEvents txtSumFamilyFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Column headings for the detail row; the short lines at top 0.625 underline the group
    ''' headings "Parent" and "Totals".
    ''' </summary>
    Private WithEvents Label223 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label225 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label226 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label227 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line229 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label230 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label232 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label233 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label234 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label235 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label236 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line237 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line238 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label239 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line247 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label302 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label309 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The header prints as a program's rows begin, so the dates and program name should be the
    ''' same on every row of that program.
    ''' </summary>
    Private WithEvents txtLedgerStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label311 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtLedgerStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line323 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Sums Total over every row of the report, across all programs.
    ''' </summary>
    Private WithEvents txtGrandTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblGrandTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lnGrandTotal As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Label243 and Label244 stack "Month of" over "Care" above txtMonthName at Left 7.25.
    ''' </summary>
    Private WithEvents Label243 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label244 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Sits between the two ReportInfo boxes in the page footer.
    ''' </summary>
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' These display fields are separate from the raw ones so the detail row can hide zeros while
    ''' the footer subtotals still sum Infant, InfantTotal, SchoolAge and SchoolTotal. They must be
    ''' added here, before FetchData assigns them.
    ''' </summary>
    Private Sub PaymentSummaryReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These fields have no column in the query; they exist only as values that FetchData
        ' writes for each row.
        Me.Fields.Add("InfantDisplay")
        Me.Fields.Add("InfantTotalDisplay")
        Me.Fields.Add("SchoolAgeDisplay")
        Me.Fields.Add("SchoolTotalDisplay")
    End Sub

    ''' <summary>
    ''' Runs once per source row, before the detail controls bind.
    ''' </summary>
    Private Sub PaymentSummaryReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' The footer subtotal txtSumInfant reads this same field. The value written back here is
        ' what gets summed, and it is also what the zero tests below compare.
        Fields("Infant").Value = Utilities.DefaultIfEmpty(Fields("Infant").Value, 0)
        ' A zero count prints as a blank cell instead of 0. The cost cell is blanked by the count,
        ' not by its own value. For example, Infant = 0 with InfantTotal = 125 shows both columns
        ' empty, yet txtSumInfantTotal still adds the 125 because it sums InfantTotal.
        Fields("InfantDisplay").Value = IIf(Fields("Infant").Value = 0, Nothing, Fields("Infant").Value)
        ' The test reads the count, not InfantTotal, so a nonzero cost with a zero count still
        ' prints blank.
        Fields("InfantTotalDisplay").Value = IIf(Fields("Infant").Value = 0, Nothing, Fields("InfantTotal").Value)
        ' School-age columns follow the same rules as the infant columns above.
        Fields("SchoolAge").Value = Utilities.DefaultIfEmpty(Fields("SchoolAge").Value, 0)
        ' Runs after SchoolAge is defaulted, so an empty count compares as 0 and blanks both
        ' school-age cells.
        Fields("SchoolAgeDisplay").Value = IIf(Fields("SchoolAge").Value = 0, Nothing, Fields("SchoolAge").Value)
        Fields("SchoolTotalDisplay").Value = IIf(Fields("SchoolAge").Value = 0, Nothing, Fields("SchoolTotal").Value)
    End Sub

    ''' <summary>
    ''' Empty handler, so the grand-total footer prints with only its designer settings.
    ''' </summary>
    Private Sub ReportTotalFooter_Format(sender As Object, e As EventArgs) Handles ReportTotalFooter.Format

    End Sub
End Class
