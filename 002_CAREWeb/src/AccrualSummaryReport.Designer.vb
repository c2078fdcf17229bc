<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AccrualSummaryReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the ActiveReports Designer
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtLabelDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCurrentFamilies As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCurrentChildren As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCurrentAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPriorFamilies As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPriorChildren As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPriorAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtYTDFamilies As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtYTDChildren As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtYTDAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSortBy As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text140 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProgramIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents txtProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtReportMonthFiscalYear As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label110 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label111 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label112 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label113 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label114 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label115 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label116 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label117 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label118 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label120 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line121 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line122 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line123 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ProgramIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents txtCurrentAverage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtPriorAverage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtYTDAverage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AccrualSummaryReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text140 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtLabelDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCurrentFamilies = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCurrentChildren = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCurrentAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPriorFamilies = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPriorChildren = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPriorAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtYTDFamilies = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtYTDChildren = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtYTDAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSortBy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ProgramIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtReportMonthFiscalYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label110 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label111 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label112 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label113 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label115 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label116 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label117 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label120 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line121 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line122 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line123 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProgramIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtCurrentAverage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label136 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPriorAverage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtYTDAverage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLabelDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrentFamilies, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrentChildren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrentAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorFamilies, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorChildren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYTDFamilies, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYTDChildren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYTDAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSortBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportMonthFiscalYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrentAverage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriorAverage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYTDAverage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label1, Me.Text140, Me.ReportInfo1, Me.ReportInfo2})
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
        Me.Label0.Top = 0.2083333!
        Me.Label0.Width = 10.41667!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.04166667!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "ACCRUAL SUMMARY REPORT"
        Me.Label1.Top = 0.375!
        Me.Label1.Width = 10.41667!
        '
        'Text140
        '
        Me.Text140.DataField = "AgencyName"
        Me.Text140.Height = 0.2083333!
        Me.Text140.Left = 0.04166667!
        Me.Text140.Name = "Text140"
        Me.Text140.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.Text140.Tag = ""
        Me.Text140.Text = "AgencyName"
        Me.Text140.Top = 0!
        Me.Text140.Width = 7.375!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.177!
        Me.ReportInfo1.Left = 7.417!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.ReportInfo1.Top = 0.031!
        Me.ReportInfo1.Width = 3.0!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1666667!
        Me.ReportInfo2.Left = 7.417!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0.208!
        Me.ReportInfo2.Width = 3.0!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtLabelDescription, Me.txtCurrentFamilies, Me.txtCurrentChildren, Me.txtCurrentAmount, Me.txtPriorFamilies, Me.txtPriorChildren, Me.txtPriorAmount, Me.txtYTDFamilies, Me.txtYTDChildren, Me.txtYTDAmount, Me.txtSortBy})
        Me.Detail.Height = 0.2916667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtLabelDescription
        '
        Me.txtLabelDescription.DataField = "Description"
        Me.txtLabelDescription.Height = 0.1666667!
        Me.txtLabelDescription.Left = 0.04166667!
        Me.txtLabelDescription.Name = "txtLabelDescription"
        Me.txtLabelDescription.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtLabelDescription.Tag = ""
        Me.txtLabelDescription.Text = "Description"
        Me.txtLabelDescription.Top = 0.08333334!
        Me.txtLabelDescription.Width = 2.083333!
        '
        'txtCurrentFamilies
        '
        Me.txtCurrentFamilies.DataField = "CurrentFamilies"
        Me.txtCurrentFamilies.Height = 0.1666667!
        Me.txtCurrentFamilies.Left = 2.166667!
        Me.txtCurrentFamilies.Name = "txtCurrentFamilies"
        Me.txtCurrentFamilies.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtCurrentFamilies.Tag = ""
        Me.txtCurrentFamilies.Text = "=Nz([CurrentFamilies],0)"
        Me.txtCurrentFamilies.Top = 0.08333334!
        Me.txtCurrentFamilies.Width = 0.8333333!
        '
        'txtCurrentChildren
        '
        Me.txtCurrentChildren.DataField = "CurrentChildren"
        Me.txtCurrentChildren.Height = 0.1666667!
        Me.txtCurrentChildren.Left = 3.0!
        Me.txtCurrentChildren.Name = "txtCurrentChildren"
        Me.txtCurrentChildren.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtCurrentChildren.Tag = ""
        Me.txtCurrentChildren.Text = "=nz([CurrentChildren],0)"
        Me.txtCurrentChildren.Top = 0.08333334!
        Me.txtCurrentChildren.Width = 0.8333333!
        '
        'txtCurrentAmount
        '
        Me.txtCurrentAmount.DataField = "CurrentAmount"
        Me.txtCurrentAmount.Height = 0.1666667!
        Me.txtCurrentAmount.Left = 3.833333!
        Me.txtCurrentAmount.Name = "txtCurrentAmount"
        Me.txtCurrentAmount.OutputFormat = resources.GetString("txtCurrentAmount.OutputFormat")
        Me.txtCurrentAmount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtCurrentAmount.Tag = ""
        Me.txtCurrentAmount.Text = "CurrentAmount"
        Me.txtCurrentAmount.Top = 0.08333334!
        Me.txtCurrentAmount.Width = 0.8333333!
        '
        'txtPriorFamilies
        '
        Me.txtPriorFamilies.DataField = "PriorFamilies"
        Me.txtPriorFamilies.Height = 0.1666667!
        Me.txtPriorFamilies.Left = 5.0!
        Me.txtPriorFamilies.Name = "txtPriorFamilies"
        Me.txtPriorFamilies.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtPriorFamilies.Tag = ""
        Me.txtPriorFamilies.Text = "=nz([PriorFamilies],0)"
        Me.txtPriorFamilies.Top = 0.08333334!
        Me.txtPriorFamilies.Width = 0.8333333!
        '
        'txtPriorChildren
        '
        Me.txtPriorChildren.DataField = "PriorChildren"
        Me.txtPriorChildren.Height = 0.1666667!
        Me.txtPriorChildren.Left = 5.833333!
        Me.txtPriorChildren.Name = "txtPriorChildren"
        Me.txtPriorChildren.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtPriorChildren.Tag = ""
        Me.txtPriorChildren.Text = "=nz([PriorChildren],0)"
        Me.txtPriorChildren.Top = 0.08333334!
        Me.txtPriorChildren.Width = 0.8333333!
        '
        'txtPriorAmount
        '
        Me.txtPriorAmount.DataField = "PriorAmount"
        Me.txtPriorAmount.Height = 0.1666667!
        Me.txtPriorAmount.Left = 6.666667!
        Me.txtPriorAmount.Name = "txtPriorAmount"
        Me.txtPriorAmount.OutputFormat = resources.GetString("txtPriorAmount.OutputFormat")
        Me.txtPriorAmount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtPriorAmount.Tag = ""
        Me.txtPriorAmount.Text = "PriorAmount"
        Me.txtPriorAmount.Top = 0.08333334!
        Me.txtPriorAmount.Width = 0.8333333!
        '
        'txtYTDFamilies
        '
        Me.txtYTDFamilies.DataField = "YTDFamilies"
        Me.txtYTDFamilies.Height = 0.1666667!
        Me.txtYTDFamilies.Left = 7.833333!
        Me.txtYTDFamilies.Name = "txtYTDFamilies"
        Me.txtYTDFamilies.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtYTDFamilies.Tag = ""
        Me.txtYTDFamilies.Text = "=nz([YTDFamilies],0)"
        Me.txtYTDFamilies.Top = 0.08333334!
        Me.txtYTDFamilies.Width = 0.8333333!
        '
        'txtYTDChildren
        '
        Me.txtYTDChildren.DataField = "YTDChildren"
        Me.txtYTDChildren.Height = 0.1666667!
        Me.txtYTDChildren.Left = 8.666667!
        Me.txtYTDChildren.Name = "txtYTDChildren"
        Me.txtYTDChildren.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtYTDChildren.Tag = ""
        Me.txtYTDChildren.Text = "=nz([YTDChildren],0)"
        Me.txtYTDChildren.Top = 0.08333334!
        Me.txtYTDChildren.Width = 0.8333333!
        '
        'txtYTDAmount
        '
        Me.txtYTDAmount.DataField = "YTDAmount"
        Me.txtYTDAmount.Height = 0.1666667!
        Me.txtYTDAmount.Left = 9.5!
        Me.txtYTDAmount.Name = "txtYTDAmount"
        Me.txtYTDAmount.OutputFormat = resources.GetString("txtYTDAmount.OutputFormat")
        Me.txtYTDAmount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtYTDAmount.Tag = ""
        Me.txtYTDAmount.Text = "YTDAmount"
        Me.txtYTDAmount.Top = 0.08333334!
        Me.txtYTDAmount.Width = 0.8333333!
        '
        'txtSortBy
        '
        Me.txtSortBy.DataField = "SortBy"
        Me.txtSortBy.Height = 0.1666667!
        Me.txtSortBy.Left = 0.04200006!
        Me.txtSortBy.Name = "txtSortBy"
        Me.txtSortBy.Style = "background-color: Lime; color: Black; font-size: 8pt; font-weight: normal; text-al" &
    "ign: right"
        Me.txtSortBy.Tag = ""
        Me.txtSortBy.Text = "SortBy"
        Me.txtSortBy.Top = 0!
        Me.txtSortBy.Visible = False
        Me.txtSortBy.Width = 0.8333333!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ProgramIDHeader
        '
        Me.ProgramIDHeader.BackColor = System.Drawing.Color.White
        Me.ProgramIDHeader.CanGrow = False
        Me.ProgramIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProgram, Me.Label99, Me.txtReportMonthFiscalYear, Me.Label107, Me.Label110, Me.Label111, Me.Label112, Me.Label113, Me.Label114, Me.Label115, Me.Label116, Me.Label117, Me.Label118, Me.Label119, Me.Label120, Me.Line121, Me.Line122, Me.Line123})
        Me.ProgramIDHeader.DataField = "ProgramID"
        Me.ProgramIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.ProgramIDHeader.Height = 1.416667!
        Me.ProgramIDHeader.Name = "ProgramIDHeader"
        '
        'txtProgram
        '
        Me.txtProgram.DataField = "ProgramName"
        Me.txtProgram.Height = 0.2083333!
        Me.txtProgram.Left = 0.04166667!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtProgram.Tag = ""
        Me.txtProgram.Text = "ProgramName"
        Me.txtProgram.Top = 0.08333334!
        Me.txtProgram.Width = 10.41667!
        '
        'Label99
        '
        Me.Label99.Height = 0.2083333!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 0.04166667!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label99.Tag = ""
        Me.Label99.Text = "REPORT MONTH:"
        Me.Label99.Top = 0.2916667!
        Me.Label99.Width = 1.219333!
        '
        'txtReportMonthFiscalYear
        '
        Me.txtReportMonthFiscalYear.DataField = "ServiceMonthYear"
        Me.txtReportMonthFiscalYear.Height = 0.2083333!
        Me.txtReportMonthFiscalYear.Left = 1.261!
        Me.txtReportMonthFiscalYear.Name = "txtReportMonthFiscalYear"
        Me.txtReportMonthFiscalYear.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtReportMonthFiscalYear.Tag = ""
        Me.txtReportMonthFiscalYear.Text = "=[ServiceMonth] & "" "" & [YearOf]"
        Me.txtReportMonthFiscalYear.Top = 0.2916667!
        Me.txtReportMonthFiscalYear.Width = 9.197333!
        '
        'Label107
        '
        Me.Label107.Height = 0.1666667!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 2.166667!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label107.Tag = ""
        Me.Label107.Text = "Families"
        Me.Label107.Top = 1.208333!
        Me.Label107.Width = 0.8333333!
        '
        'Label110
        '
        Me.Label110.Height = 0.1666667!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 3.0!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label110.Tag = ""
        Me.Label110.Text = "Children"
        Me.Label110.Top = 1.208333!
        Me.Label110.Width = 0.8333333!
        '
        'Label111
        '
        Me.Label111.Height = 0.1666667!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 3.833333!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label111.Tag = ""
        Me.Label111.Text = "Amount"
        Me.Label111.Top = 1.208333!
        Me.Label111.Width = 0.8333333!
        '
        'Label112
        '
        Me.Label112.Height = 0.1666667!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 5.0!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label112.Tag = ""
        Me.Label112.Text = "Families"
        Me.Label112.Top = 1.208333!
        Me.Label112.Width = 0.8333333!
        '
        'Label113
        '
        Me.Label113.Height = 0.1666667!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 5.833333!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label113.Tag = ""
        Me.Label113.Text = "Children"
        Me.Label113.Top = 1.208333!
        Me.Label113.Width = 0.8333333!
        '
        'Label114
        '
        Me.Label114.Height = 0.1666667!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 6.666667!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label114.Tag = ""
        Me.Label114.Text = "Amount"
        Me.Label114.Top = 1.208333!
        Me.Label114.Width = 0.8333333!
        '
        'Label115
        '
        Me.Label115.Height = 0.1666667!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 7.833333!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label115.Tag = ""
        Me.Label115.Text = "Families"
        Me.Label115.Top = 1.208333!
        Me.Label115.Width = 0.8333333!
        '
        'Label116
        '
        Me.Label116.Height = 0.1666667!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 8.666667!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label116.Tag = ""
        Me.Label116.Text = "Children"
        Me.Label116.Top = 1.208333!
        Me.Label116.Width = 0.8333333!
        '
        'Label117
        '
        Me.Label117.Height = 0.1666667!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 9.5!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label117.Tag = ""
        Me.Label117.Text = "Amount"
        Me.Label117.Top = 1.208333!
        Me.Label117.Width = 0.8333333!
        '
        'Label118
        '
        Me.Label118.Height = 0.1666667!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 2.166667!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label118.Tag = ""
        Me.Label118.Text = "CURRENT SERVICE MONTH"
        Me.Label118.Top = 1.0!
        Me.Label118.Width = 2.5!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 5.0!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label119.Tag = ""
        Me.Label119.Text = "PRIOR SERVICE MONTHS"
        Me.Label119.Top = 1.0!
        Me.Label119.Width = 2.5!
        '
        'Label120
        '
        Me.Label120.Height = 0.1666667!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 7.833333!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label120.Tag = ""
        Me.Label120.Text = "YTD TOTALS"
        Me.Label120.Top = 1.0!
        Me.Label120.Width = 2.5!
        '
        'Line121
        '
        Me.Line121.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line121.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line121.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line121.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line121.Height = 0.0!
        Me.Line121.Left = 2.166667!
        Me.Line121.LineWeight = 0.0!
        Me.Line121.Name = "Line121"
        Me.Line121.Tag = ""
        Me.Line121.Top = 1.166667!
        Me.Line121.Width = 2.5!
        Me.Line121.X1 = 2.166667!
        Me.Line121.X2 = 4.666667!
        Me.Line121.Y1 = 1.166667!
        Me.Line121.Y2 = 1.166667!
        '
        'Line122
        '
        Me.Line122.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line122.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line122.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line122.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line122.Height = 0.0!
        Me.Line122.Left = 5.0!
        Me.Line122.LineWeight = 0.0!
        Me.Line122.Name = "Line122"
        Me.Line122.Tag = ""
        Me.Line122.Top = 1.166667!
        Me.Line122.Width = 2.5!
        Me.Line122.X1 = 5.0!
        Me.Line122.X2 = 7.5!
        Me.Line122.Y1 = 1.166667!
        Me.Line122.Y2 = 1.166667!
        '
        'Line123
        '
        Me.Line123.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line123.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line123.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line123.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line123.Height = 0.0!
        Me.Line123.Left = 7.833333!
        Me.Line123.LineWeight = 0.0!
        Me.Line123.Name = "Line123"
        Me.Line123.Tag = ""
        Me.Line123.Top = 1.166667!
        Me.Line123.Width = 2.499997!
        Me.Line123.X1 = 7.833333!
        Me.Line123.X2 = 10.33333!
        Me.Line123.Y1 = 1.166667!
        Me.Line123.Y2 = 1.166667!
        '
        'ProgramIDFooter
        '
        Me.ProgramIDFooter.BackColor = System.Drawing.Color.White
        Me.ProgramIDFooter.CanGrow = False
        Me.ProgramIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCurrentAverage, Me.Label136, Me.txtPriorAverage, Me.txtYTDAverage})
        Me.ProgramIDFooter.Height = 0.25!
        Me.ProgramIDFooter.KeepTogether = True
        Me.ProgramIDFooter.Name = "ProgramIDFooter"
        Me.ProgramIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'txtCurrentAverage
        '
        Me.txtCurrentAverage.DataField = "CurrentAverage"
        Me.txtCurrentAverage.Height = 0.1666667!
        Me.txtCurrentAverage.Left = 3.833333!
        Me.txtCurrentAverage.Name = "txtCurrentAverage"
        Me.txtCurrentAverage.OutputFormat = resources.GetString("txtCurrentAverage.OutputFormat")
        Me.txtCurrentAverage.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: right"
        Me.txtCurrentAverage.Tag = ""
        Me.txtCurrentAverage.Text = "=nz([CurrentAverage],0)"
        Me.txtCurrentAverage.Top = 0.04166667!
        Me.txtCurrentAverage.Width = 0.8333333!
        '
        'Label136
        '
        Me.Label136.Height = 0.1666667!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 0.042!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label136.Tag = ""
        Me.Label136.Text = "Average Monthly Cost Per Child"
        Me.Label136.Top = 0.042!
        Me.Label136.Width = 2.083333!
        '
        'txtPriorAverage
        '
        Me.txtPriorAverage.DataField = "PriorAverage"
        Me.txtPriorAverage.Height = 0.1666667!
        Me.txtPriorAverage.Left = 6.666667!
        Me.txtPriorAverage.Name = "txtPriorAverage"
        Me.txtPriorAverage.OutputFormat = resources.GetString("txtPriorAverage.OutputFormat")
        Me.txtPriorAverage.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: right"
        Me.txtPriorAverage.Tag = ""
        Me.txtPriorAverage.Text = "PriorAverage"
        Me.txtPriorAverage.Top = 0.04166667!
        Me.txtPriorAverage.Width = 0.8333333!
        '
        'txtYTDAverage
        '
        Me.txtYTDAverage.DataField = "YTDAverage"
        Me.txtYTDAverage.Height = 0.1666667!
        Me.txtYTDAverage.Left = 9.5!
        Me.txtYTDAverage.Name = "txtYTDAverage"
        Me.txtYTDAverage.OutputFormat = resources.GetString("txtYTDAverage.OutputFormat")
        Me.txtYTDAverage.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: right"
        Me.txtYTDAverage.Tag = ""
        Me.txtYTDAverage.Text = "=nz([YTDAverage],0)"
        Me.txtYTDAverage.Top = 0.04166667!
        Me.txtYTDAverage.Width = 0.8333333!
        '
        'AccrualSummaryReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CareRep" &
    "orts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptAccrualSummary]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.417!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProgramIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ProgramIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLabelDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrentFamilies, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrentChildren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrentAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorFamilies, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorChildren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYTDFamilies, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYTDChildren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYTDAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSortBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReportMonthFiscalYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrentAverage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriorAverage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYTDAverage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
