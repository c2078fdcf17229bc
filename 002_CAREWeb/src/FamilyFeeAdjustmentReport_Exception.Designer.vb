<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyFeeAdjustmentReport_Exception
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyFeeAdjustmentReport_Exception))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.MonthDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.BilledHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtBilled = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.BilledFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.CriteriaHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text91 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text93 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text128 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text131 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text133 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text88 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label134 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text135 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text136 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label137 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label138 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text139 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line48 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CriteriaFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonthDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBilled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ChildID, Me.ChildName, Me.MonthDate})
        Me.Detail.Height = 0.25!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'ChildID
        '
        Me.ChildID.DataField = "ChildID"
        Me.ChildID.Height = 0.1666667!
        Me.ChildID.Left = 3.208333!
        Me.ChildID.Name = "ChildID"
        Me.ChildID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.ChildID.Tag = ""
        Me.ChildID.Text = "ChildID"
        Me.ChildID.Top = 0.04166667!
        Me.ChildID.Width = 0.7604167!
        '
        'ChildName
        '
        Me.ChildName.DataField = "ChildName"
        Me.ChildName.Height = 0.1666667!
        Me.ChildName.Left = 3.958333!
        Me.ChildName.Name = "ChildName"
        Me.ChildName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.ChildName.Tag = ""
        Me.ChildName.Text = "ChildName"
        Me.ChildName.Top = 0.04166667!
        Me.ChildName.Width = 3.265667!
        '
        'MonthDate
        '
        Me.MonthDate.DataField = "MonthDate"
        Me.MonthDate.Height = 0.1666667!
        Me.MonthDate.Left = 1.989583!
        Me.MonthDate.Name = "MonthDate"
        Me.MonthDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.MonthDate.Tag = ""
        Me.MonthDate.Text = "MonthDate"
        Me.MonthDate.Top = 0.04166667!
        Me.MonthDate.Width = 1.166667!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label15, Me.ReportInfo2, Me.Line16, Me.ReportInfo1})
        Me.PageFooter.Height = 0.3541667!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.045!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0.154!
        Me.ReportInfo2.Width = 3.375!
        '
        'Line16
        '
        Me.Line16.Height = 0.013!
        Me.Line16.Left = 0.042!
        Me.Line16.LineWeight = 0.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.154!
        Me.Line16.Width = 7.458!
        Me.Line16.X1 = 0.042!
        Me.Line16.X2 = 7.5!
        Me.Line16.Y1 = 0.167!
        Me.Line16.Y2 = 0.154!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal; ddo-char-set: 1"
        Me.ReportInfo1.Top = 0.154!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line19, Me.Line20})
        Me.ReportHeader.Height = 0.65625!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4166667!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.04166667!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Family Fee Adjustment Exception Report"
        Me.lblTitle.Top = 0.04166667!
        Me.lblTitle.Width = 6.208333!
        '
        'Line19
        '
        Me.Line19.Height = 0.0103333!
        Me.Line19.Left = 0!
        Me.Line19.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.5416667!
        Me.Line19.Width = 7.5!
        Me.Line19.X1 = 0!
        Me.Line19.X2 = 7.5!
        Me.Line19.Y1 = 0.5416667!
        Me.Line19.Y2 = 0.552!
        '
        'Line20
        '
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 0!
        Me.Line20.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.4583333!
        Me.Line20.Width = 7.5!
        Me.Line20.X1 = 0!
        Me.Line20.X2 = 7.5!
        Me.Line20.Y1 = 0.4583333!
        Me.Line20.Y2 = 0.4583333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'BilledHeader
        '
        Me.BilledHeader.BackColor = System.Drawing.Color.White
        Me.BilledHeader.CanGrow = False
        Me.BilledHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtBilled})
        Me.BilledHeader.DataField = "Billed"
        Me.BilledHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.BilledHeader.Height = 0.4166667!
        Me.BilledHeader.Name = "BilledHeader"
        '
        'txtBilled
        '
        Me.txtBilled.DataField = "BilledLabel"
        Me.txtBilled.Height = 0.1666667!
        Me.txtBilled.Left = 0.04166667!
        Me.txtBilled.Name = "txtBilled"
        Me.txtBilled.Style = "color: Black; font-size: 11pt; font-style: italic; font-weight: bold; text-align:" &
    " left"
        Me.txtBilled.Tag = ""
        Me.txtBilled.Text = "BilledLabel"
        Me.txtBilled.Top = 0.1666667!
        Me.txtBilled.Width = 5.916667!
        '
        'BilledFooter
        '
        Me.BilledFooter.Height = 0!
        Me.BilledFooter.Name = "BilledFooter"
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.BackColor = System.Drawing.Color.White
        Me.FamilyIDHeader.CanGrow = False
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.FamilyID, Me.FamilyName, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.FamilyIDHeader.Height = 0.5!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'FamilyID
        '
        Me.FamilyID.DataField = "FamilyID"
        Me.FamilyID.Height = 0.1666667!
        Me.FamilyID.Left = 0.2395833!
        Me.FamilyID.Name = "FamilyID"
        Me.FamilyID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.FamilyID.Tag = ""
        Me.FamilyID.Text = "FamilyID"
        Me.FamilyID.Top = 0.28125!
        Me.FamilyID.Width = 0.6875!
        '
        'FamilyName
        '
        Me.FamilyName.DataField = "FamilyName"
        Me.FamilyName.Height = 0.1666667!
        Me.FamilyName.Left = 0.9270833!
        Me.FamilyName.Name = "FamilyName"
        Me.FamilyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.FamilyName.Tag = ""
        Me.FamilyName.Text = "FamilyName"
        Me.FamilyName.Top = 0.28125!
        Me.FamilyName.Width = 5.030917!
        '
        'Label42
        '
        Me.Label42.Height = 0.2291667!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.2083333!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label42.Tag = "DetachedLabel"
        Me.Label42.Text = "Family ID"
        Me.Label42.Top = 0.04166667!
        Me.Label42.Width = 0.6666667!
        '
        'Label43
        '
        Me.Label43.Height = 0.2291667!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.875!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label43.Tag = "DetachedLabel"
        Me.Label43.Text = "Family Name"
        Me.Label43.Top = 0.04166667!
        Me.Label43.Width = 1.0625!
        '
        'Label44
        '
        Me.Label44.Height = 0.2291667!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 1.979167!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label44.Tag = "DetachedLabel"
        Me.Label44.Text = "Date"
        Me.Label44.Top = 0.04166667!
        Me.Label44.Width = 1.0!
        '
        'Label45
        '
        Me.Label45.Height = 0.2291667!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 3.208333!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label45.Tag = "DetachedLabel"
        Me.Label45.Text = "Child ID"
        Me.Label45.Top = 0.04166667!
        Me.Label45.Width = 0.6875!
        '
        'Label46
        '
        Me.Label46.Height = 0.2291667!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 3.916667!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label46.Tag = "DetachedLabel"
        Me.Label46.Text = "Child Name"
        Me.Label46.Top = 0.04166667!
        Me.Label46.Width = 0.9583333!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Height = 0!
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'CriteriaHeader
        '
        Me.CriteriaHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text86, Me.Label87, Me.Text91, Me.Label92, Me.Text93, Me.Label94, Me.Label127, Me.Text128, Me.Label130, Me.Text131, Me.Label132, Me.Text133, Me.Text88, Me.Label89, Me.Label134, Me.Text135, Me.Text136, Me.Label137, Me.Label138, Me.Text139, Me.Line48})
        Me.CriteriaHeader.Height = 0.9305555!
        Me.CriteriaHeader.Name = "CriteriaHeader"
        Me.CriteriaHeader.Visible = False
        '
        'Text86
        '
        Me.Text86.Height = 0.1666667!
        Me.Text86.Left = 0.7916667!
        Me.Text86.Name = "Text86"
        Me.Text86.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Text86.Tag = ""
        Me.Text86.Text = "=[Forms]![frmFamilyFeeAdjustmentUtility]![cmbDivision].[Column](1)"
        Me.Text86.Top = 0!
        Me.Text86.Width = 1.208333!
        '
        'Label87
        '
        Me.Label87.Height = 0.1666667!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 0!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label87.Tag = ""
        Me.Label87.Text = "Division:"
        Me.Label87.Top = 0!
        Me.Label87.Width = 0.7916667!
        '
        'Text91
        '
        Me.Text91.Height = 0.1666667!
        Me.Text91.Left = 3.404!
        Me.Text91.Name = "Text91"
        Me.Text91.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Text91.Tag = ""
        Me.Text91.Text = "=[Forms]![frmFamilyFeeAdjustmentUtility]![txtStartDate]"
        Me.Text91.Top = 0!
        Me.Text91.Width = 1.166667!
        '
        'Label92
        '
        Me.Label92.Height = 0.1666667!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 2.570667!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label92.Tag = ""
        Me.Label92.Text = "Start Date:"
        Me.Label92.Top = 0!
        Me.Label92.Width = 0.8333333!
        '
        'Text93
        '
        Me.Text93.Height = 0.1666667!
        Me.Text93.Left = 3.404!
        Me.Text93.Name = "Text93"
        Me.Text93.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Text93.Tag = ""
        Me.Text93.Text = "=[Forms]![frmFamilyFeeAdjustmentUtility]![txtStopDate]"
        Me.Text93.Top = 0.2083333!
        Me.Text93.Width = 1.166667!
        '
        'Label94
        '
        Me.Label94.Height = 0.1666667!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 2.570667!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label94.Tag = ""
        Me.Label94.Text = "Stop Date:"
        Me.Label94.Top = 0.2083333!
        Me.Label94.Width = 0.8333333!
        '
        'Label127
        '
        Me.Label127.Height = 0.1666667!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 0!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label127.Tag = ""
        Me.Label127.Text = "Family ID:"
        Me.Label127.Top = 0.2083333!
        Me.Label127.Width = 0.7916667!
        '
        'Text128
        '
        Me.Text128.Height = 0.1666667!
        Me.Text128.Left = 0.7916667!
        Me.Text128.Name = "Text128"
        Me.Text128.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Text128.Tag = ""
        Me.Text128.Text = "=[Forms]![frmFamilyFeeAdjustmentUtility]![txtFamilyID]"
        Me.Text128.Top = 0.2083333!
        Me.Text128.Width = 1.208333!
        '
        'Label130
        '
        Me.Label130.Height = 0.1666667!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 0!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label130.Tag = ""
        Me.Label130.Text = "Child ID:"
        Me.Label130.Top = 0.40625!
        Me.Label130.Width = 0.7916667!
        '
        'Text131
        '
        Me.Text131.Height = 0.1666667!
        Me.Text131.Left = 0.7916667!
        Me.Text131.Name = "Text131"
        Me.Text131.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Text131.Tag = ""
        Me.Text131.Text = "=[Forms]![frmFamilyFeeAdjustmentUtility]![txtChildID]"
        Me.Text131.Top = 0.40625!
        Me.Text131.Width = 1.208333!
        '
        'Label132
        '
        Me.Label132.Height = 0.1666667!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 2.570667!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label132.Tag = ""
        Me.Label132.Text = "Program ID:"
        Me.Label132.Top = 0.5937499!
        Me.Label132.Width = 0.7916667!
        '
        'Text133
        '
        Me.Text133.Height = 0.1666667!
        Me.Text133.Left = 3.404!
        Me.Text133.Name = "Text133"
        Me.Text133.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Text133.Tag = ""
        Me.Text133.Text = "=[Forms]![frmFamilyFeeAdjustmentUtility]![txtProgramID]"
        Me.Text133.Top = 0.5937499!
        Me.Text133.Width = 1.208333!
        '
        'Text88
        '
        Me.Text88.Height = 0.1666667!
        Me.Text88.Left = 0.8333333!
        Me.Text88.Name = "Text88"
        Me.Text88.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Text88.Tag = ""
        Me.Text88.Text = "=[Forms]![frmFamilyFeeAdjustmentUtility]![txtSpecialistID]"
        Me.Text88.Top = 0.5937499!
        Me.Text88.Width = 1.166667!
        '
        'Label89
        '
        Me.Label89.Height = 0.1666667!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 0!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label89.Tag = ""
        Me.Label89.Text = "Specialist ID:"
        Me.Label89.Top = 0.5937499!
        Me.Label89.Width = 0.8333333!
        '
        'Label134
        '
        Me.Label134.Height = 0.15625!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 2.570667!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label134.Tag = ""
        Me.Label134.Text = "Program Group:"
        Me.Label134.Top = 0.40625!
        Me.Label134.Width = 0.8645833!
        '
        'Text135
        '
        Me.Text135.Height = 0.1666667!
        Me.Text135.Left = 3.404!
        Me.Text135.Name = "Text135"
        Me.Text135.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Text135.Tag = ""
        Me.Text135.Text = "=[Forms]![frmFamilyFeeAdjustmentUtility]![cmbProgramGroupID].[Column](1)"
        Me.Text135.Top = 0.40625!
        Me.Text135.Width = 2.236667!
        '
        'Text136
        '
        Me.Text136.Height = 0.1666667!
        Me.Text136.Left = 6.33868!
        Me.Text136.Name = "Text136"
        Me.Text136.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Text136.Tag = ""
        Me.Text136.Text = "=[Forms]![frmFamilyFeeAdjustmentUtility]![txtProviderID]"
        Me.Text136.Top = 0.2083333!
        Me.Text136.Width = 0.875!
        '
        'Label137
        '
        Me.Label137.Height = 0.1666667!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 5.640763!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label137.Tag = ""
        Me.Label137.Text = "Provider ID:"
        Me.Label137.Top = 0.2083333!
        Me.Label137.Width = 0.7083333!
        '
        'Label138
        '
        Me.Label138.Height = 0.1666667!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 5.640763!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label138.Tag = ""
        Me.Label138.Text = "Variable:"
        Me.Label138.Top = 0!
        Me.Label138.Width = 0.6979167!
        '
        'Text139
        '
        Me.Text139.Height = 0.1666667!
        Me.Text139.Left = 6.33868!
        Me.Text139.Name = "Text139"
        Me.Text139.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.Text139.Tag = ""
        Me.Text139.Text = "=[Forms]![frmFamilyFeeAdjustmentUtility]![cmbVariable].[Column](1)"
        Me.Text139.Top = 0!
        Me.Text139.Width = 0.8854167!
        '
        'Line48
        '
        Me.Line48.Height = 0.0!
        Me.Line48.Left = 0.570667!
        Me.Line48.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line48.LineWeight = 2.0!
        Me.Line48.Name = "Line48"
        Me.Line48.Tag = ""
        Me.Line48.Top = 0.8124999!
        Me.Line48.Width = 6.929333!
        Me.Line48.X1 = 0.570667!
        Me.Line48.X2 = 7.5!
        Me.Line48.Y1 = 0.8124999!
        Me.Line48.Y2 = 0.8124999!
        '
        'CriteriaFooter
        '
        Me.CriteriaFooter.Height = 0!
        Me.CriteriaFooter.Name = "CriteriaFooter"
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.099!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: no" &
    "rmal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.182!
        Me.Label15.Width = 1.3021!
        '
        'FamilyFeeAdjustmentReport_Exception
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREREPO" &
    "RTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyFeeAdjustmentException]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.500334!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CriteriaHeader)
        Me.Sections.Add(Me.BilledHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.BilledFooter)
        Me.Sections.Add(Me.CriteriaFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" &
            "ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.ChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonthDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBilled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents ChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents MonthDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents BilledHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents txtBilled As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents BilledFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents FamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents FamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CriteriaHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Text86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text91 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text93 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text128 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label130 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text131 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label132 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text133 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text88 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text135 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text136 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label137 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label138 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text139 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line48 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CriteriaFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
