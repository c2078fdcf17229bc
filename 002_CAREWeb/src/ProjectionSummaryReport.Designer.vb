<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ProjectionSummaryReport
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProjectionSummaryReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblProgramID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalActual = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalPending = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalProjectionRemaining = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalActualPlusPending = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalProjectionRemaining = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalActualPlusPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCriteriaDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.txtOverallTotalActual = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallTotalPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallTotalProjectionRemaining = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOverallTotalActualPlusTotalPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblGrandTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalProjectionRemaining, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalActualPlusPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalProjectionRemaining, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalActualPlusPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCriteriaDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallTotalActual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallTotalPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallTotalProjectionRemaining, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOverallTotalActualPlusTotalPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGrandTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblProgramID, Me.lblTotalActual, Me.lblTotalPending, Me.lblTotalProjectionRemaining, Me.lblTotalActualPlusPending, Me.Label17})
        Me.PageHeader.Height = 0.625!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblProgramID
        '
        Me.lblProgramID.Height = 0.5416667!
        Me.lblProgramID.HyperLink = Nothing
        Me.lblProgramID.Left = 0!
        Me.lblProgramID.Name = "lblProgramID"
        Me.lblProgramID.Style = "color: Black; font-weight: bold; text-align: left"
        Me.lblProgramID.Tag = ""
        Me.lblProgramID.Text = vbCrLf & vbCrLf & "Program ID"
        Me.lblProgramID.Top = 0!
        Me.lblProgramID.Width = 1.0!
        '
        'lblTotalActual
        '
        Me.lblTotalActual.Height = 0.5416667!
        Me.lblTotalActual.HyperLink = Nothing
        Me.lblTotalActual.Left = 1.0!
        Me.lblTotalActual.Name = "lblTotalActual"
        Me.lblTotalActual.Style = "color: Black; font-weight: bold; text-align: right"
        Me.lblTotalActual.Tag = ""
        Me.lblTotalActual.Text = vbCrLf & "Total" & vbCrLf & "Actual"
        Me.lblTotalActual.Top = 0!
        Me.lblTotalActual.Width = 1.25!
        '
        'lblTotalPending
        '
        Me.lblTotalPending.Height = 0.5416667!
        Me.lblTotalPending.HyperLink = Nothing
        Me.lblTotalPending.Left = 2.25!
        Me.lblTotalPending.Name = "lblTotalPending"
        Me.lblTotalPending.Style = "color: Black; font-weight: bold; text-align: right"
        Me.lblTotalPending.Tag = ""
        Me.lblTotalPending.Text = vbCrLf & "Total" & vbCrLf & "Pending"
        Me.lblTotalPending.Top = 0!
        Me.lblTotalPending.Width = 1.25!
        '
        'lblTotalProjectionRemaining
        '
        Me.lblTotalProjectionRemaining.Height = 0.5416667!
        Me.lblTotalProjectionRemaining.HyperLink = Nothing
        Me.lblTotalProjectionRemaining.Left = 5.0!
        Me.lblTotalProjectionRemaining.Name = "lblTotalProjectionRemaining"
        Me.lblTotalProjectionRemaining.Style = "color: Black; font-weight: bold; text-align: right"
        Me.lblTotalProjectionRemaining.Tag = ""
        Me.lblTotalProjectionRemaining.Text = "Total" & vbCrLf & "Projection" & vbCrLf & "Remaining"
        Me.lblTotalProjectionRemaining.Top = 0!
        Me.lblTotalProjectionRemaining.Width = 1.5!
        '
        'lblTotalActualPlusPending
        '
        Me.lblTotalActualPlusPending.Height = 0.5416667!
        Me.lblTotalActualPlusPending.HyperLink = Nothing
        Me.lblTotalActualPlusPending.Left = 3.5!
        Me.lblTotalActualPlusPending.Name = "lblTotalActualPlusPending"
        Me.lblTotalActualPlusPending.Style = "color: Black; font-weight: bold; text-align: right"
        Me.lblTotalActualPlusPending.Tag = ""
        Me.lblTotalActualPlusPending.Text = "Total" & vbCrLf & "Actual" & vbCrLf & "+ Pending"
        Me.lblTotalActualPlusPending.Top = 0!
        Me.lblTotalActualPlusPending.Width = 1.5!
        '
        'Label17
        '
        Me.Label17.Height = 0.5416667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 6.5!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Total Pending" & vbCrLf & "+ Projection" & vbCrLf & "Remaining"
        Me.Label17.Top = 0!
        Me.Label17.Width = 1.5!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProgramID, Me.txtTotalActual, Me.txtTotalPending, Me.txtTotalProjectionRemaining, Me.txtTotalActualPlusPending, Me.Text18})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtProgramID
        '
        Me.txtProgramID.DataField = "ProgramID"
        Me.txtProgramID.Height = 0.1666667!
        Me.txtProgramID.Left = 0!
        Me.txtProgramID.Name = "txtProgramID"
        Me.txtProgramID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtProgramID.Tag = ""
        Me.txtProgramID.Text = "ProgramID"
        Me.txtProgramID.Top = 0!
        Me.txtProgramID.Width = 1.0!
        '
        'txtTotalActual
        '
        Me.txtTotalActual.DataField = "TotalActual"
        Me.txtTotalActual.Height = 0.1666667!
        Me.txtTotalActual.Left = 1.0!
        Me.txtTotalActual.Name = "txtTotalActual"
        Me.txtTotalActual.OutputFormat = resources.GetString("txtTotalActual.OutputFormat")
        Me.txtTotalActual.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtTotalActual.Tag = ""
        Me.txtTotalActual.Text = "=nz([TotalActual],0)"
        Me.txtTotalActual.Top = 0!
        Me.txtTotalActual.Width = 1.25!
        '
        'txtTotalPending
        '
        Me.txtTotalPending.DataField = "TotalPending"
        Me.txtTotalPending.Height = 0.1666667!
        Me.txtTotalPending.Left = 2.25!
        Me.txtTotalPending.Name = "txtTotalPending"
        Me.txtTotalPending.OutputFormat = resources.GetString("txtTotalPending.OutputFormat")
        Me.txtTotalPending.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtTotalPending.Tag = ""
        Me.txtTotalPending.Text = "=nz([TotalPending],0)"
        Me.txtTotalPending.Top = 0!
        Me.txtTotalPending.Width = 1.25!
        '
        'txtTotalProjectionRemaining
        '
        Me.txtTotalProjectionRemaining.DataField = "TotalProjectionRemaining"
        Me.txtTotalProjectionRemaining.Height = 0.1666667!
        Me.txtTotalProjectionRemaining.Left = 5.0!
        Me.txtTotalProjectionRemaining.Name = "txtTotalProjectionRemaining"
        Me.txtTotalProjectionRemaining.OutputFormat = resources.GetString("txtTotalProjectionRemaining.OutputFormat")
        Me.txtTotalProjectionRemaining.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtTotalProjectionRemaining.Tag = ""
        Me.txtTotalProjectionRemaining.Text = "=nz([TotalProjectionRemaining],0)"
        Me.txtTotalProjectionRemaining.Top = 0!
        Me.txtTotalProjectionRemaining.Width = 1.5!
        '
        'txtTotalActualPlusPending
        '
        Me.txtTotalActualPlusPending.DataField = "TotalActualPlusTotalPending"
        Me.txtTotalActualPlusPending.Height = 0.1666667!
        Me.txtTotalActualPlusPending.Left = 3.5!
        Me.txtTotalActualPlusPending.Name = "txtTotalActualPlusPending"
        Me.txtTotalActualPlusPending.OutputFormat = resources.GetString("txtTotalActualPlusPending.OutputFormat")
        Me.txtTotalActualPlusPending.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtTotalActualPlusPending.Tag = ""
        Me.txtTotalActualPlusPending.Text = "=nz([TotalActual],0)+nz([TotalPending],0)"
        Me.txtTotalActualPlusPending.Top = 0!
        Me.txtTotalActualPlusPending.Width = 1.5!
        '
        'Text18
        '
        Me.Text18.DataField = "TotalPendingPlusTotalProjectionRemaining"
        Me.Text18.Height = 0.1666667!
        Me.Text18.Left = 6.5!
        Me.Text18.Name = "Text18"
        Me.Text18.OutputFormat = resources.GetString("Text18.OutputFormat")
        Me.Text18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.Text18.Tag = ""
        Me.Text18.Text = "=nz([TotalProjectionRemaining],0)+nz([TotalPending],0)"
        Me.Text18.Top = 0!
        Me.Text18.Width = 1.5!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.875!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label12, Me.txtCriteriaDate})
        Me.ReportHeader.Height = 0.6666667!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label12
        '
        Me.Label12.Height = 0.3333333!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 18pt; font-weight: bold; text-align: center"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Projection Summary Report"
        Me.Label12.Top = 0!
        Me.Label12.Width = 8.0!
        '
        'txtCriteriaDate
        '
        Me.txtCriteriaDate.Height = 0.25!
        Me.txtCriteriaDate.Left = 0!
        Me.txtCriteriaDate.Name = "txtCriteriaDate"
        Me.txtCriteriaDate.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txtCriteriaDate.Tag = ""
        Me.txtCriteriaDate.Text = "=""Selected Month: "" & [Forms]![frptProjectionSummary]![cmbMonth] & ""/"" & [Forms]!" &
    "[frptProjectionSummary]![cmbYear]"
        Me.txtCriteriaDate.Top = 0.3333333!
        Me.txtCriteriaDate.Width = 8.0!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtOverallTotalActual, Me.txtOverallTotalPending, Me.txtOverallTotalProjectionRemaining, Me.txtOverallTotalActualPlusTotalPending, Me.lblGrandTotal, Me.Text19})
        Me.ReportFooter.Height = 0.1666667!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'txtOverallTotalActual
        '
        Me.txtOverallTotalActual.DataField = "TotalActual"
        Me.txtOverallTotalActual.Height = 0.1666667!
        Me.txtOverallTotalActual.Left = 1.0!
        Me.txtOverallTotalActual.Name = "txtOverallTotalActual"
        Me.txtOverallTotalActual.OutputFormat = resources.GetString("txtOverallTotalActual.OutputFormat")
        Me.txtOverallTotalActual.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtOverallTotalActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallTotalActual.Tag = ""
        Me.txtOverallTotalActual.Text = "=Sum(nz([TotalActual],0))"
        Me.txtOverallTotalActual.Top = 0!
        Me.txtOverallTotalActual.Width = 1.25!
        '
        'txtOverallTotalPending
        '
        Me.txtOverallTotalPending.DataField = "TotalPending"
        Me.txtOverallTotalPending.Height = 0.1666667!
        Me.txtOverallTotalPending.Left = 2.25!
        Me.txtOverallTotalPending.Name = "txtOverallTotalPending"
        Me.txtOverallTotalPending.OutputFormat = resources.GetString("txtOverallTotalPending.OutputFormat")
        Me.txtOverallTotalPending.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtOverallTotalPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallTotalPending.Tag = ""
        Me.txtOverallTotalPending.Text = "=Sum(nz([TotalPending],0))"
        Me.txtOverallTotalPending.Top = 0!
        Me.txtOverallTotalPending.Width = 1.25!
        '
        'txtOverallTotalProjectionRemaining
        '
        Me.txtOverallTotalProjectionRemaining.DataField = "TotalProjectionRemaining"
        Me.txtOverallTotalProjectionRemaining.Height = 0.1666667!
        Me.txtOverallTotalProjectionRemaining.Left = 5.0!
        Me.txtOverallTotalProjectionRemaining.Name = "txtOverallTotalProjectionRemaining"
        Me.txtOverallTotalProjectionRemaining.OutputFormat = resources.GetString("txtOverallTotalProjectionRemaining.OutputFormat")
        Me.txtOverallTotalProjectionRemaining.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtOverallTotalProjectionRemaining.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallTotalProjectionRemaining.Tag = ""
        Me.txtOverallTotalProjectionRemaining.Text = "=Sum(nz([TotalProjectionRemaining],0))"
        Me.txtOverallTotalProjectionRemaining.Top = 0!
        Me.txtOverallTotalProjectionRemaining.Width = 1.5!
        '
        'txtOverallTotalActualPlusTotalPending
        '
        Me.txtOverallTotalActualPlusTotalPending.DataField = "TotalActualPlusTotalPending"
        Me.txtOverallTotalActualPlusTotalPending.Height = 0.1666667!
        Me.txtOverallTotalActualPlusTotalPending.Left = 3.5!
        Me.txtOverallTotalActualPlusTotalPending.Name = "txtOverallTotalActualPlusTotalPending"
        Me.txtOverallTotalActualPlusTotalPending.OutputFormat = resources.GetString("txtOverallTotalActualPlusTotalPending.OutputFormat")
        Me.txtOverallTotalActualPlusTotalPending.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtOverallTotalActualPlusTotalPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallTotalActualPlusTotalPending.Tag = ""
        Me.txtOverallTotalActualPlusTotalPending.Text = "=Sum(nz([TotalActual],0)+nz([TotalPending],0))"
        Me.txtOverallTotalActualPlusTotalPending.Top = 0!
        Me.txtOverallTotalActualPlusTotalPending.Width = 1.5!
        '
        'lblGrandTotal
        '
        Me.lblGrandTotal.Height = 0.1666667!
        Me.lblGrandTotal.HyperLink = Nothing
        Me.lblGrandTotal.Left = 0!
        Me.lblGrandTotal.Name = "lblGrandTotal"
        Me.lblGrandTotal.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblGrandTotal.Tag = ""
        Me.lblGrandTotal.Text = "Grand Total"
        Me.lblGrandTotal.Top = 0!
        Me.lblGrandTotal.Width = 1.0!
        '
        'Text19
        '
        Me.Text19.DataField = "TotalPendingPlusTotalProjectionRemaining"
        Me.Text19.Height = 0.1666667!
        Me.Text19.Left = 6.5!
        Me.Text19.Name = "Text19"
        Me.Text19.OutputFormat = resources.GetString("Text19.OutputFormat")
        Me.Text19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.Text19.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text19.Tag = ""
        Me.Text19.Text = "=Sum(nz([TotalProjectionRemaining],0)+nz([TotalPending],0))"
        Me.Text19.Top = 0!
        Me.Text19.Width = 1.5!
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
        Me.Label119.Top = 0.01666667!
        Me.Label119.Width = 0.7565833!
        '
        'ProjectionSummaryReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptProjectionSummary]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalPending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalProjectionRemaining, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalActualPlusPending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalPending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalProjectionRemaining, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalActualPlusPending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCriteriaDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallTotalActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallTotalPending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallTotalProjectionRemaining, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverallTotalActualPlusTotalPending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGrandTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents txtProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTotalActual As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTotalPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTotalProjectionRemaining As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTotalActualPlusPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtCriteriaDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents txtOverallTotalActual As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtOverallTotalPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtOverallTotalProjectionRemaining As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtOverallTotalActualPlusTotalPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblGrandTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblProgramID As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblTotalActual As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblTotalPending As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblTotalProjectionRemaining As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblTotalActualPlusPending As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
