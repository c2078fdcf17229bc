<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyContactStatusReport_Summary
   Inherits GrapeCity.ActiveReports.SectionReport

   Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
      MyBase.Dispose(disposing)
   End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.

   Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
   Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
      Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyContactStatusReport_Summary))
      Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
      Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.txtReferralDateFrom = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.txtReferralDateTo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
      Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.txtTotalReferrals = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtTotalContactWithin24Hours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtTotalContactAfter24Hours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtTotalIntakesWithin5Days = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtTotalIntakesAfter5Days = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtTotalContactPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtTotalIntakesPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtTotalCompleted = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Text92 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Text94 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
      Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
      Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
      Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
      Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
      Me.Label95 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label97 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label103 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Text104 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Text105 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Text106 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Text107 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Text108 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Text109 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Text110 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Text111 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label112 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Text113 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Text115 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Line118 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.GroupByHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.GroupByFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
      Me.SortByHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.SortByFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
      Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtReferralDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtReferralDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtTotalReferrals, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtTotalContactWithin24Hours, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtTotalContactAfter24Hours, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtTotalIntakesWithin5Days, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtTotalIntakesAfter5Days, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtTotalContactPending, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtTotalIntakesPending, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtTotalCompleted, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Text92, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Text94, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Text104, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Text105, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Text106, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Text107, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Text108, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Text109, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Text110, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Text111, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Text113, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Text115, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
      '
      'PageHeader
      '
      Me.PageHeader.BackColor = System.Drawing.Color.White
      Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.txtReferralDateFrom, Me.Label72, Me.txtReferralDateTo, Me.Line1})
      Me.PageHeader.Height = 0.75!
      Me.PageHeader.Name = "PageHeader"
      '
      'lblTitle
      '
      Me.lblTitle.Height = 0.34375!
      Me.lblTitle.HyperLink = Nothing
      Me.lblTitle.Left = 0.04166667!
      Me.lblTitle.Name = "lblTitle"
      Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 22pt; font-weight: bold; text-align: center"
      Me.lblTitle.Tag = ""
      Me.lblTitle.Text = "Outstations Report"
      Me.lblTitle.Top = 0.04166667!
      Me.lblTitle.Width = 7.75!
      '
      'txtReferralDateFrom
      '
      Me.txtReferralDateFrom.DataField = "ReferralDateFrom"
      Me.txtReferralDateFrom.Height = 0.26!
      Me.txtReferralDateFrom.Left = 2.5!
      Me.txtReferralDateFrom.Name = "txtReferralDateFrom"
      Me.txtReferralDateFrom.OutputFormat = resources.GetString("txtReferralDateFrom.OutputFormat")
      Me.txtReferralDateFrom.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size" &
    ": 18pt; font-weight: bold; text-align: center"
      Me.txtReferralDateFrom.Tag = ""
      Me.txtReferralDateFrom.Text = "=[Forms]![frptFamilyContactStatus]![txtReferralDateFrom]"
      Me.txtReferralDateFrom.Top = 0.3854167!
      Me.txtReferralDateFrom.Width = 1.270833!
      '
      'Label72
      '
      Me.Label72.Height = 0.26!
      Me.Label72.HyperLink = Nothing
      Me.Label72.Left = 3.770833!
      Me.Label72.Name = "Label72"
      Me.Label72.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 18pt; font-weight: bold; text-align: center"
      Me.Label72.Tag = ""
      Me.Label72.Text = "to"
      Me.Label72.Top = 0.3854167!
      Me.Label72.Width = 0.3333333!
      '
      'txtReferralDateTo
      '
      Me.txtReferralDateTo.DataField = "ReferralDateTo"
      Me.txtReferralDateTo.Height = 0.26!
      Me.txtReferralDateTo.Left = 4.104167!
      Me.txtReferralDateTo.Name = "txtReferralDateTo"
      Me.txtReferralDateTo.OutputFormat = resources.GetString("txtReferralDateTo.OutputFormat")
      Me.txtReferralDateTo.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size" &
    ": 18pt; font-weight: bold; text-align: center"
      Me.txtReferralDateTo.Tag = ""
      Me.txtReferralDateTo.Text = "=[Forms]![frptFamilyContactStatus]![txtReferralDateTo]"
      Me.txtReferralDateTo.Top = 0.3854167!
      Me.txtReferralDateTo.Width = 1.270833!
      '
      'Line1
      '
      Me.Line1.Height = 0!
      Me.Line1.Left = 0!
      Me.Line1.LineColor = System.Drawing.Color.Navy
      Me.Line1.LineWeight = 2.0!
      Me.Line1.Name = "Line1"
      Me.Line1.Tag = ""
      Me.Line1.Top = 0.698!
      Me.Line1.Width = 7.78125!
      Me.Line1.X1 = 0!
      Me.Line1.X2 = 7.78125!
      Me.Line1.Y1 = 0.698!
      Me.Line1.Y2 = 0.698!
      '
      'Detail
      '
      Me.Detail.BackColor = System.Drawing.Color.White
      Me.Detail.CanGrow = False
      Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label74, Me.Label75, Me.Label76, Me.Label77, Me.Label78, Me.Label79, Me.Label80, Me.Label81, Me.Label82, Me.txtTotalReferrals, Me.txtTotalContactWithin24Hours, Me.txtTotalContactAfter24Hours, Me.txtTotalIntakesWithin5Days, Me.txtTotalIntakesAfter5Days, Me.txtTotalContactPending, Me.txtTotalIntakesPending, Me.txtTotalCompleted, Me.Label91, Me.Text92, Me.Label93, Me.Text94})
      Me.Detail.Height = 2.291667!
      Me.Detail.KeepTogether = True
      Me.Detail.Name = "Detail"
      '
      'Label74
      '
      Me.Label74.Height = 0.2083333!
      Me.Label74.HyperLink = Nothing
      Me.Label74.Left = 0.4166667!
      Me.Label74.Name = "Label74"
      Me.Label74.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; te" &
    "xt-align: left"
      Me.Label74.Tag = "DetachedLabel"
      Me.Label74.Text = "Summary of Outstation Activity"
      Me.Label74.Top = 0.0!
      Me.Label74.Width = 2.708333!
      '
      'Label75
      '
      Me.Label75.Height = 0.2083333!
      Me.Label75.HyperLink = Nothing
      Me.Label75.Left = 0.8541667!
      Me.Label75.Name = "Label75"
      Me.Label75.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label75.Tag = "DetachedLabel"
      Me.Label75.Text = "Total Referrals"
      Me.Label75.Top = 0.2083333!
      Me.Label75.Width = 3.395833!
      '
      'Label76
      '
      Me.Label76.Height = 0.2083333!
      Me.Label76.HyperLink = Nothing
      Me.Label76.Left = 0.8541667!
      Me.Label76.Name = "Label76"
      Me.Label76.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label76.Tag = "DetachedLabel"
      Me.Label76.Text = "Total Contacted within 24 hours"
      Me.Label76.Top = 0.4166667!
      Me.Label76.Width = 3.395833!
      '
      'Label77
      '
      Me.Label77.Height = 0.2083333!
      Me.Label77.HyperLink = Nothing
      Me.Label77.Left = 0.8541667!
      Me.Label77.Name = "Label77"
      Me.Label77.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label77.Tag = "DetachedLabel"
      Me.Label77.Text = "Total Contacted after 24 hours"
      Me.Label77.Top = 0.625!
      Me.Label77.Width = 3.395833!
      '
      'Label78
      '
      Me.Label78.Height = 0.2083333!
      Me.Label78.HyperLink = Nothing
      Me.Label78.Left = 0.8541667!
      Me.Label78.Name = "Label78"
      Me.Label78.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label78.Tag = "DetachedLabel"
      Me.Label78.Text = "Total Intakes within 5 days of first contact"
      Me.Label78.Top = 0.8333333!
      Me.Label78.Width = 3.395833!
      '
      'Label79
      '
      Me.Label79.Height = 0.2083333!
      Me.Label79.HyperLink = Nothing
      Me.Label79.Left = 0.8541667!
      Me.Label79.Name = "Label79"
      Me.Label79.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label79.Tag = "DetachedLabel"
      Me.Label79.Text = "Total Intakes more than 5 days from first contact"
      Me.Label79.Top = 1.041667!
      Me.Label79.Width = 3.395833!
      '
      'Label80
      '
      Me.Label80.Height = 0.2083333!
      Me.Label80.HyperLink = Nothing
      Me.Label80.Left = 0.8541667!
      Me.Label80.Name = "Label80"
      Me.Label80.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label80.Tag = "DetachedLabel"
      Me.Label80.Text = "Total Contact Pending"
      Me.Label80.Top = 1.25!
      Me.Label80.Width = 3.395833!
      '
      'Label81
      '
      Me.Label81.Height = 0.2083333!
      Me.Label81.HyperLink = Nothing
      Me.Label81.Left = 0.8541667!
      Me.Label81.Name = "Label81"
      Me.Label81.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label81.Tag = "DetachedLabel"
      Me.Label81.Text = "Total Intakes Pending"
      Me.Label81.Top = 1.458333!
      Me.Label81.Width = 3.395833!
      '
      'Label82
      '
      Me.Label82.Height = 0.2083333!
      Me.Label82.HyperLink = Nothing
      Me.Label82.Left = 0.8541667!
      Me.Label82.Name = "Label82"
      Me.Label82.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label82.Tag = "DetachedLabel"
      Me.Label82.Text = "Total Enrollment Stage 1"
      Me.Label82.Top = 1.666667!
      Me.Label82.Width = 3.395833!
      '
      'txtTotalReferrals
      '
      Me.txtTotalReferrals.DataField = "TotalReferrals"
      Me.txtTotalReferrals.Height = 0.2083333!
      Me.txtTotalReferrals.Left = 4.291667!
      Me.txtTotalReferrals.Name = "txtTotalReferrals"
      Me.txtTotalReferrals.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.txtTotalReferrals.Tag = ""
      Me.txtTotalReferrals.Text = "TotalReferrals"
      Me.txtTotalReferrals.Top = 0.2083333!
      Me.txtTotalReferrals.Width = 0.5!
      '
      'txtTotalContactWithin24Hours
      '
      Me.txtTotalContactWithin24Hours.DataField = "TotalContactedWithin24Hours"
      Me.txtTotalContactWithin24Hours.Height = 0.2083333!
      Me.txtTotalContactWithin24Hours.Left = 4.291667!
      Me.txtTotalContactWithin24Hours.Name = "txtTotalContactWithin24Hours"
      Me.txtTotalContactWithin24Hours.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.txtTotalContactWithin24Hours.Tag = ""
      Me.txtTotalContactWithin24Hours.Text = "TotalContactedWithin24Hours"
      Me.txtTotalContactWithin24Hours.Top = 0.4166667!
      Me.txtTotalContactWithin24Hours.Width = 0.5!
      '
      'txtTotalContactAfter24Hours
      '
      Me.txtTotalContactAfter24Hours.DataField = "TotalContactedAfter24Hours"
      Me.txtTotalContactAfter24Hours.Height = 0.2083333!
      Me.txtTotalContactAfter24Hours.Left = 4.291667!
      Me.txtTotalContactAfter24Hours.Name = "txtTotalContactAfter24Hours"
      Me.txtTotalContactAfter24Hours.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.txtTotalContactAfter24Hours.Tag = ""
      Me.txtTotalContactAfter24Hours.Text = "TotalContactedAfter24Hours"
      Me.txtTotalContactAfter24Hours.Top = 0.625!
      Me.txtTotalContactAfter24Hours.Width = 0.5!
      '
      'txtTotalIntakesWithin5Days
      '
      Me.txtTotalIntakesWithin5Days.DataField = "TotalIntakesWithin5Days"
      Me.txtTotalIntakesWithin5Days.Height = 0.2083333!
      Me.txtTotalIntakesWithin5Days.Left = 4.291667!
      Me.txtTotalIntakesWithin5Days.Name = "txtTotalIntakesWithin5Days"
      Me.txtTotalIntakesWithin5Days.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.txtTotalIntakesWithin5Days.Tag = ""
      Me.txtTotalIntakesWithin5Days.Text = "TotalIntakesWithin5Days"
      Me.txtTotalIntakesWithin5Days.Top = 0.8333333!
      Me.txtTotalIntakesWithin5Days.Width = 0.5!
      '
      'txtTotalIntakesAfter5Days
      '
      Me.txtTotalIntakesAfter5Days.DataField = "TotalIntakesAfter5Days"
      Me.txtTotalIntakesAfter5Days.Height = 0.2083333!
      Me.txtTotalIntakesAfter5Days.Left = 4.291667!
      Me.txtTotalIntakesAfter5Days.Name = "txtTotalIntakesAfter5Days"
      Me.txtTotalIntakesAfter5Days.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.txtTotalIntakesAfter5Days.Tag = ""
      Me.txtTotalIntakesAfter5Days.Text = "TotalIntakesAfter5Days"
      Me.txtTotalIntakesAfter5Days.Top = 1.041667!
      Me.txtTotalIntakesAfter5Days.Width = 0.5!
      '
      'txtTotalContactPending
      '
      Me.txtTotalContactPending.DataField = "TotalContactPending"
      Me.txtTotalContactPending.Height = 0.2083333!
      Me.txtTotalContactPending.Left = 4.291667!
      Me.txtTotalContactPending.Name = "txtTotalContactPending"
      Me.txtTotalContactPending.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.txtTotalContactPending.Tag = ""
      Me.txtTotalContactPending.Text = "TotalContactPending"
      Me.txtTotalContactPending.Top = 1.25!
      Me.txtTotalContactPending.Width = 0.5!
      '
      'txtTotalIntakesPending
      '
      Me.txtTotalIntakesPending.DataField = "TotalIntakesPending"
      Me.txtTotalIntakesPending.Height = 0.2083333!
      Me.txtTotalIntakesPending.Left = 4.291667!
      Me.txtTotalIntakesPending.Name = "txtTotalIntakesPending"
      Me.txtTotalIntakesPending.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.txtTotalIntakesPending.Tag = ""
      Me.txtTotalIntakesPending.Text = "TotalIntakesPending"
      Me.txtTotalIntakesPending.Top = 1.458333!
      Me.txtTotalIntakesPending.Width = 0.5!
      '
      'txtTotalCompleted
      '
      Me.txtTotalCompleted.DataField = "TotalCompletedStage1"
      Me.txtTotalCompleted.Height = 0.2083333!
      Me.txtTotalCompleted.Left = 4.291667!
      Me.txtTotalCompleted.Name = "txtTotalCompleted"
      Me.txtTotalCompleted.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.txtTotalCompleted.Tag = ""
      Me.txtTotalCompleted.Text = "TotalCompletedStage1"
      Me.txtTotalCompleted.Top = 1.666667!
      Me.txtTotalCompleted.Width = 0.5!
      '
      'Label91
      '
      Me.Label91.Height = 0.2083333!
      Me.Label91.HyperLink = Nothing
      Me.Label91.Left = 0.8541667!
      Me.Label91.Name = "Label91"
      Me.Label91.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label91.Tag = "DetachedLabel"
      Me.Label91.Text = "Total Enrollment Stage 2"
      Me.Label91.Top = 1.875!
      Me.Label91.Width = 3.395833!
      '
      'Text92
      '
      Me.Text92.DataField = "TotalCompletedStage2"
      Me.Text92.Height = 0.2083333!
      Me.Text92.Left = 4.291667!
      Me.Text92.Name = "Text92"
      Me.Text92.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.Text92.Tag = ""
      Me.Text92.Text = "TotalCompletedStage2"
      Me.Text92.Top = 1.875!
      Me.Text92.Width = 0.5!
      '
      'Label93
      '
      Me.Label93.Height = 0.2083333!
      Me.Label93.HyperLink = Nothing
      Me.Label93.Left = 0.8541667!
      Me.Label93.Name = "Label93"
      Me.Label93.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label93.Tag = "DetachedLabel"
      Me.Label93.Text = "Total Denials"
      Me.Label93.Top = 2.083333!
      Me.Label93.Width = 3.395833!
      '
      'Text94
      '
      Me.Text94.DataField = "TotalDenials"
      Me.Text94.Height = 0.2083333!
      Me.Text94.Left = 4.291667!
      Me.Text94.Name = "Text94"
      Me.Text94.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.Text94.Tag = ""
      Me.Text94.Text = "TotalDenials"
      Me.Text94.Top = 2.083333!
      Me.Text94.Width = 0.5!
      '
      'PageFooter
      '
      Me.PageFooter.BackColor = System.Drawing.Color.White
      Me.PageFooter.CanGrow = False
      Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo3, Me.Line2, Me.Label15})
      Me.PageFooter.Name = "PageFooter"
      '
      'ReportInfo1
      '
      Me.ReportInfo1.CanShrink = True
      Me.ReportInfo1.FormatString = "Page {PageNumber} of {PageCount}"
      Me.ReportInfo1.Height = 0.2!
      Me.ReportInfo1.Left = 4.656!
      Me.ReportInfo1.Name = "ReportInfo1"
      Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
      Me.ReportInfo1.Top = 0.0!
      Me.ReportInfo1.Width = 3.125!
      '
      'ReportInfo3
      '
      Me.ReportInfo3.CanShrink = True
      Me.ReportInfo3.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
      Me.ReportInfo3.Height = 0.2!
      Me.ReportInfo3.Left = 0.0!
      Me.ReportInfo3.Name = "ReportInfo3"
      Me.ReportInfo3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
      Me.ReportInfo3.Top = 0.0!
      Me.ReportInfo3.Width = 3.1667!
      '
      'Line2
      '
      Me.Line2.Height = 0!
      Me.Line2.Left = 0!
      Me.Line2.LineColor = System.Drawing.Color.Navy
      Me.Line2.LineWeight = 0!
      Me.Line2.Name = "Line2"
      Me.Line2.Tag = ""
      Me.Line2.Top = 0.0!
      Me.Line2.Width = 7.78125!
      Me.Line2.X1 = 0!
      Me.Line2.X2 = 7.78125!
      Me.Line2.Y1 = 0!
      Me.Line2.Y2 = 0!
      '
      'ReportHeader
      '
      Me.ReportHeader.BackColor = System.Drawing.Color.White
      Me.ReportHeader.CanGrow = False
      Me.ReportHeader.Height = 0.0!
      Me.ReportHeader.Name = "ReportHeader"
      '
      'ReportFooter
      '
      Me.ReportFooter.BackColor = System.Drawing.Color.White
      Me.ReportFooter.CanGrow = False
      Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label95, Me.Label96, Me.Label97, Me.Label98, Me.Label99, Me.Label100, Me.Label101, Me.Label102, Me.Label103, Me.Text104, Me.Text105, Me.Text106, Me.Text107, Me.Text108, Me.Text109, Me.Text110, Me.Text111, Me.Label112, Me.Text113, Me.Label114, Me.Text115, Me.Line118})
      Me.ReportFooter.Height = 2.458333!
      Me.ReportFooter.KeepTogether = True
      Me.ReportFooter.Name = "ReportFooter"
      '
      'Label95
      '
      Me.Label95.Height = 0.2083333!
      Me.Label95.HyperLink = Nothing
      Me.Label95.Left = 0.09375!
      Me.Label95.Name = "Label95"
      Me.Label95.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; te" &
    "xt-align: left"
      Me.Label95.Tag = "DetachedLabel"
      Me.Label95.Text = "Grand Total of Outstation Activity"
      Me.Label95.Top = 0.09375!
      Me.Label95.Width = 2.791667!
      '
      'Label96
      '
      Me.Label96.Height = 0.2083333!
      Me.Label96.HyperLink = Nothing
      Me.Label96.Left = 0.8541667!
      Me.Label96.Name = "Label96"
      Me.Label96.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label96.Tag = "DetachedLabel"
      Me.Label96.Text = "Total Referrals"
      Me.Label96.Top = 0.3020833!
      Me.Label96.Width = 3.395833!
      '
      'Label97
      '
      Me.Label97.Height = 0.2083333!
      Me.Label97.HyperLink = Nothing
      Me.Label97.Left = 0.8541667!
      Me.Label97.Name = "Label97"
      Me.Label97.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label97.Tag = "DetachedLabel"
      Me.Label97.Text = "Total Contacted within 24 hours"
      Me.Label97.Top = 0.5104167!
      Me.Label97.Width = 3.395833!
      '
      'Label98
      '
      Me.Label98.Height = 0.2083333!
      Me.Label98.HyperLink = Nothing
      Me.Label98.Left = 0.8541667!
      Me.Label98.Name = "Label98"
      Me.Label98.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label98.Tag = "DetachedLabel"
      Me.Label98.Text = "Total Contacted after 24 hours"
      Me.Label98.Top = 0.71875!
      Me.Label98.Width = 3.395833!
      '
      'Label99
      '
      Me.Label99.Height = 0.2083333!
      Me.Label99.HyperLink = Nothing
      Me.Label99.Left = 0.8541667!
      Me.Label99.Name = "Label99"
      Me.Label99.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label99.Tag = "DetachedLabel"
      Me.Label99.Text = "Total Intakes within 5 days of first contact"
      Me.Label99.Top = 0.9270833!
      Me.Label99.Width = 3.395833!
      '
      'Label100
      '
      Me.Label100.Height = 0.2083333!
      Me.Label100.HyperLink = Nothing
      Me.Label100.Left = 0.8541667!
      Me.Label100.Name = "Label100"
      Me.Label100.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label100.Tag = "DetachedLabel"
      Me.Label100.Text = "Total Intakes more than 5 days from first contact"
      Me.Label100.Top = 1.135417!
      Me.Label100.Width = 3.395833!
      '
      'Label101
      '
      Me.Label101.Height = 0.2083333!
      Me.Label101.HyperLink = Nothing
      Me.Label101.Left = 0.8541667!
      Me.Label101.Name = "Label101"
      Me.Label101.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label101.Tag = "DetachedLabel"
      Me.Label101.Text = "Total Contact Pending"
      Me.Label101.Top = 1.34375!
      Me.Label101.Width = 3.395833!
      '
      'Label102
      '
      Me.Label102.Height = 0.2083333!
      Me.Label102.HyperLink = Nothing
      Me.Label102.Left = 0.8541667!
      Me.Label102.Name = "Label102"
      Me.Label102.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label102.Tag = "DetachedLabel"
      Me.Label102.Text = "Total Intakes Pending"
      Me.Label102.Top = 1.552083!
      Me.Label102.Width = 3.395833!
      '
      'Label103
      '
      Me.Label103.Height = 0.2083333!
      Me.Label103.HyperLink = Nothing
      Me.Label103.Left = 0.8541667!
      Me.Label103.Name = "Label103"
      Me.Label103.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label103.Tag = "DetachedLabel"
      Me.Label103.Text = "Total Enrollment Stage 1"
      Me.Label103.Top = 1.760417!
      Me.Label103.Width = 3.395833!
      '
      'Text104
      '
      Me.Text104.DataField = "TotalReferrals"
      Me.Text104.Height = 0.2083333!
      Me.Text104.Left = 4.291667!
      Me.Text104.Name = "Text104"
      Me.Text104.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.Text104.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
      Me.Text104.Tag = ""
      Me.Text104.Text = "=Sum([TotalReferrals])"
      Me.Text104.Top = 0.3020833!
      Me.Text104.Width = 0.5!
      '
      'Text105
      '
      Me.Text105.DataField = "TotalContactedWithin24Hours"
      Me.Text105.Height = 0.2083333!
      Me.Text105.Left = 4.291667!
      Me.Text105.Name = "Text105"
      Me.Text105.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.Text105.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
      Me.Text105.Tag = ""
      Me.Text105.Text = "=Sum([TotalContactedWithin24Hours])"
      Me.Text105.Top = 0.5104167!
      Me.Text105.Width = 0.5!
      '
      'Text106
      '
      Me.Text106.DataField = "TotalContactedAfter24Hours"
      Me.Text106.Height = 0.2083333!
      Me.Text106.Left = 4.291667!
      Me.Text106.Name = "Text106"
      Me.Text106.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.Text106.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
      Me.Text106.Tag = ""
      Me.Text106.Text = "=Sum([TotalContactedAfter24Hours])"
      Me.Text106.Top = 0.71875!
      Me.Text106.Width = 0.5!
      '
      'Text107
      '
      Me.Text107.DataField = "TotalIntakesWithin5Days"
      Me.Text107.Height = 0.2083333!
      Me.Text107.Left = 4.291667!
      Me.Text107.Name = "Text107"
      Me.Text107.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.Text107.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
      Me.Text107.Tag = ""
      Me.Text107.Text = "=Sum([TotalIntakesWithin5Days])"
      Me.Text107.Top = 0.9270833!
      Me.Text107.Width = 0.5!
      '
      'Text108
      '
      Me.Text108.DataField = "TotalIntakesAfter5Days"
      Me.Text108.Height = 0.2083333!
      Me.Text108.Left = 4.291667!
      Me.Text108.Name = "Text108"
      Me.Text108.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.Text108.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
      Me.Text108.Tag = ""
      Me.Text108.Text = "=Sum([TotalIntakesAfter5Days])"
      Me.Text108.Top = 1.135417!
      Me.Text108.Width = 0.5!
      '
      'Text109
      '
      Me.Text109.DataField = "TotalContactPending"
      Me.Text109.Height = 0.2083333!
      Me.Text109.Left = 4.291667!
      Me.Text109.Name = "Text109"
      Me.Text109.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.Text109.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
      Me.Text109.Tag = ""
      Me.Text109.Text = "=Sum([TotalContactPending])"
      Me.Text109.Top = 1.34375!
      Me.Text109.Width = 0.5!
      '
      'Text110
      '
      Me.Text110.DataField = "TotalIntakesPending"
      Me.Text110.Height = 0.2083333!
      Me.Text110.Left = 4.291667!
      Me.Text110.Name = "Text110"
      Me.Text110.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.Text110.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
      Me.Text110.Tag = ""
      Me.Text110.Text = "=Sum([TotalIntakesPending])"
      Me.Text110.Top = 1.552083!
      Me.Text110.Width = 0.5!
      '
      'Text111
      '
      Me.Text111.DataField = "TotalCompletedStage1"
      Me.Text111.Height = 0.2083333!
      Me.Text111.Left = 4.291667!
      Me.Text111.Name = "Text111"
      Me.Text111.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.Text111.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
      Me.Text111.Tag = ""
      Me.Text111.Text = "=Sum([TotalCompletedStage1])"
      Me.Text111.Top = 1.760417!
      Me.Text111.Width = 0.5!
      '
      'Label112
      '
      Me.Label112.Height = 0.2083333!
      Me.Label112.HyperLink = Nothing
      Me.Label112.Left = 0.8541667!
      Me.Label112.Name = "Label112"
      Me.Label112.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label112.Tag = "DetachedLabel"
      Me.Label112.Text = "Total Enrollment Stage 2"
      Me.Label112.Top = 1.96875!
      Me.Label112.Width = 3.395833!
      '
      'Text113
      '
      Me.Text113.DataField = "TotalCompletedStage2"
      Me.Text113.Height = 0.2083333!
      Me.Text113.Left = 4.291667!
      Me.Text113.Name = "Text113"
      Me.Text113.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.Text113.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
      Me.Text113.Tag = ""
      Me.Text113.Text = "=Sum([TotalCompletedStage2])"
      Me.Text113.Top = 1.96875!
      Me.Text113.Width = 0.5!
      '
      'Label114
      '
      Me.Label114.Height = 0.2083333!
      Me.Label114.HyperLink = Nothing
      Me.Label114.Left = 0.8541667!
      Me.Label114.Name = "Label114"
      Me.Label114.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal; " &
    "text-align: left"
      Me.Label114.Tag = "DetachedLabel"
      Me.Label114.Text = "Total Denials"
      Me.Label114.Top = 2.177083!
      Me.Label114.Width = 3.395833!
      '
      'Text115
      '
      Me.Text115.DataField = "TotalDenials"
      Me.Text115.Height = 0.2083333!
      Me.Text115.Left = 4.291667!
      Me.Text115.Name = "Text115"
      Me.Text115.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "11pt; font-weight: normal; text-align: left"
      Me.Text115.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
      Me.Text115.Tag = ""
      Me.Text115.Text = "=Sum([TotalDenials])"
      Me.Text115.Top = 2.177083!
      Me.Text115.Width = 0.5!
      '
      'Line118
      '
      Me.Line118.Height = 0!
      Me.Line118.Left = 0!
      Me.Line118.LineColor = System.Drawing.Color.Navy
      Me.Line118.LineWeight = 2.0!
      Me.Line118.Name = "Line118"
      Me.Line118.Tag = ""
      Me.Line118.Top = 0.04166667!
      Me.Line118.Width = 7.78125!
      Me.Line118.X1 = 0!
      Me.Line118.X2 = 7.78125!
      Me.Line118.Y1 = 0.04166667!
      Me.Line118.Y2 = 0.04166667!
      '
      'GroupByHeader
      '
      Me.GroupByHeader.CanGrow = False
      Me.GroupByHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.TextBox1})
      Me.GroupByHeader.Height = 0.2604!
      Me.GroupByHeader.KeepTogether = True
      Me.GroupByHeader.Name = "GroupByHeader"
      '
      'Label1
      '
      Me.Label1.DataField = "GroupByName"
      Me.Label1.Height = 0.2604!
      Me.Label1.HyperLink = Nothing
      Me.Label1.Left = 0.2083!
      Me.Label1.Name = "Label1"
      Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: normal; t" &
    "ext-align: left"
      Me.Label1.Tag = "DetachedLabel"
      Me.Label1.Text = "Group By:"
      Me.Label1.Top = 0.0!
      Me.Label1.Width = 1.1147!
      '
      'TextBox1
      '
      Me.TextBox1.CanGrow = False
      Me.TextBox1.DataField = "SortBy"
      Me.TextBox1.Height = 0.2083!
      Me.TextBox1.Left = 1.375!
      Me.TextBox1.Name = "TextBox1"
      Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "4pt; font-weight: bold; text-align: justify"
      Me.TextBox1.Tag = ""
      Me.TextBox1.Text = "SortBy"
      Me.TextBox1.Top = 0.0!
      Me.TextBox1.Width = 2.5833!
      '
      'GroupByFooter
      '
      Me.GroupByFooter.Height = 0.0!
      Me.GroupByFooter.Name = "GroupByFooter"
      Me.GroupByFooter.Visible = False
      '
      'SortByHeader
      '
      Me.SortByHeader.DataField = "SortBy"
      Me.SortByHeader.Height = 0.0!
      Me.SortByHeader.Name = "SortByHeader"
      '
      'SortByFooter
      '
      Me.SortByFooter.Height = 0.0!
      Me.SortByFooter.Name = "SortByFooter"
      '
      'Label15
      '
      Me.Label15.Height = 0.1506584!
      Me.Label15.HyperLink = Nothing
      Me.Label15.Left = 3.271!
      Me.Label15.Name = "Label15"
      Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: nor" &
    "mal; text-align: center"
      Me.Label15.Text = "CARE"
      Me.Label15.Top = 0.019!
      Me.Label15.Width = 1.3021!
      '
      'FamilyContactStatusReport_Summary
      '
      Me.MasterReport = False
      OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport" &
    "s2000.mdb"
      OleDBDataSource1.SQL = "Select * from [qrptFamilyContactStatus]"
      Me.DataSource = OleDBDataSource1
      Me.PageSettings.Margins.Bottom = 0.5!
      Me.PageSettings.Margins.Left = 0.25!
      Me.PageSettings.Margins.Right = 0.3!
      Me.PageSettings.Margins.Top = 0.5!
      Me.PageSettings.PaperHeight = 11.0!
      Me.PageSettings.PaperWidth = 8.5!
      Me.PrintWidth = 7.84425!
      Me.Script = resources.GetString("$this.Script")
      Me.Sections.Add(Me.ReportHeader)
      Me.Sections.Add(Me.PageHeader)
      Me.Sections.Add(Me.SortByHeader)
      Me.Sections.Add(Me.GroupByHeader)
      Me.Sections.Add(Me.Detail)
      Me.Sections.Add(Me.GroupByFooter)
      Me.Sections.Add(Me.SortByFooter)
      Me.Sections.Add(Me.PageFooter)
      Me.Sections.Add(Me.ReportFooter)
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
      CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtReferralDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtReferralDateTo, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtTotalReferrals, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtTotalContactWithin24Hours, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtTotalContactAfter24Hours, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtTotalIntakesWithin5Days, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtTotalIntakesAfter5Days, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtTotalContactPending, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtTotalIntakesPending, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtTotalCompleted, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Text92, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Text94, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Text104, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Text105, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Text106, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Text107, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Text108, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Text109, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Text110, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Text111, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label112, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Text113, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Text115, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

   End Sub

   Friend WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents txtTotalReferrals As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents txtTotalContactWithin24Hours As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents txtTotalContactAfter24Hours As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents txtTotalIntakesWithin5Days As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents txtTotalIntakesAfter5Days As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents txtTotalContactPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents txtTotalIntakesPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents txtTotalCompleted As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Text92 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Text94 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
   Friend WithEvents Label95 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Label97 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Label101 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Label103 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Text104 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents Text105 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents Text106 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents Text107 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents Text108 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents Text109 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents Text110 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents Text111 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents Label112 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Text113 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Friend WithEvents Label114 As GrapeCity.ActiveReports.SectionReportModel.Label
   Friend WithEvents Text115 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line118 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtReferralDateFrom As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtReferralDateTo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupByHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupByFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SortByHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
