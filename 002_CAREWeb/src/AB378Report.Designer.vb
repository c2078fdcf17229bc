<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AB378Report
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AB378Report))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.Line44 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line79 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line80 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.Text166 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label167 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ReportMonthYear = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Height = 0.0!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Line44, Me.Label119})
        Me.PageFooter.Height = 0.2083333!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" & _
            "nt-weight: bold"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.792!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" & _
            "nt-weight: bold; text-align: right"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 3.125!
        '
        'Line44
        '
        Me.Line44.Height = 0.0!
        Me.Line44.Left = 0.0!
        Me.Line44.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Line44.LineWeight = 3.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Tag = ""
        Me.Line44.Top = 0.0!
        Me.Line44.Width = 9.833334!
        Me.Line44.X1 = 0.0!
        Me.Line44.X2 = 9.833334!
        Me.Line44.Y1 = 0.0!
        Me.Line44.Y2 = 0.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.600858!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" & _
            "nt-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.02083331!
        Me.Label119.Width = 0.7565833!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label52, Me.Line79, Me.Line80})
        Me.ReportHeader.Height = 0.5!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label52
        '
        Me.Label52.Height = 0.375!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0.04166667!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: #333399; font-size: 20pt; font-weight: bold; text-align: left"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Subsidized Provider Report"
        Me.Label52.Top = 0.04166667!
        Me.Label52.Width = 6.125334!
        '
        'Line79
        '
        Me.Line79.Height = 0.0!
        Me.Line79.Left = 0.04166667!
        Me.Line79.LineColor = System.Drawing.Color.Navy
        Me.Line79.LineWeight = 2.0!
        Me.Line79.Name = "Line79"
        Me.Line79.Tag = ""
        Me.Line79.Top = 0.4166667!
        Me.Line79.Width = 7.875!
        Me.Line79.X1 = 0.04166667!
        Me.Line79.X2 = 7.916667!
        Me.Line79.Y1 = 0.4166667!
        Me.Line79.Y2 = 0.4166667!
        '
        'Line80
        '
        Me.Line80.Height = 0.0!
        Me.Line80.Left = 0.04166667!
        Me.Line80.LineColor = System.Drawing.Color.Navy
        Me.Line80.LineWeight = 2.0!
        Me.Line80.Name = "Line80"
        Me.Line80.Tag = ""
        Me.Line80.Top = 0.4583333!
        Me.Line80.Width = 7.875!
        Me.Line80.X1 = 0.04166667!
        Me.Line80.X2 = 7.916667!
        Me.Line80.Y1 = 0.4583333!
        Me.Line80.Y2 = 0.4583333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text166, Me.Label167})
        Me.ReportFooter.Height = 0.2083333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Text166
        '
        Me.Text166.CanGrow = False
        Me.Text166.DataField = "ProviderID"
        Me.Text166.DistinctField = "ProviderID"
        Me.Text166.Height = 0.2083333!
        Me.Text166.Left = 6.958668!
        Me.Text166.Name = "Text166"
        Me.Text166.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Text166.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
        Me.Text166.SummaryGroup = "ProviderIDHeader"
        Me.Text166.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text166.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text166.Tag = ""
        Me.Text166.Text = Nothing
        Me.Text166.Top = 0.0!
        Me.Text166.Width = 0.7916667!
        '
        'Label167
        '
        Me.Label167.Height = 0.2083333!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 5.51!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : : : : : : : : : : Times New Roman; c" & _
            "olor: Navy; font-size: 11pt; font-style: italic; font-weight: bold; text-align: l" & _
            "eft"
        Me.Label167.Tag = ""
        Me.Label167.Text = "Total Providers:"
        Me.Label167.Top = 0.0!
        Me.Label167.Width = 1.229!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label15, Me.Label17, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox15, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.Label18, Me.TextBox1, Me.TextBox2, Me.Label1, Me.TextBox3, Me.Label2, Me.TextBox4, Me.TextBox6, Me.Label4, Me.TextBox5, Me.Label3, Me.TextBox7, Me.Label5, Me.Label6, Me.TextBox12, Me.Label7, Me.TextBox13, Me.Label8, Me.TextBox14, Me.Label13, Me.TextBox16, Me.Label14, Me.TextBox23, Me.Label16, Me.TextBox24, Me.Label19, Me.TextBox25, Me.Label20, Me.TextBox26, Me.Label21, Me.TextBox27, Me.Label22, Me.TextBox28, Me.Label23, Me.TextBox29, Me.Label24, Me.TextBox30, Me.Label25, Me.TextBox31, Me.TextBox32, Me.Label26})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 2.364784!
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'Label9
        '
        Me.Label9.Height = 0.1667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.6284!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label9.Tag = ""
        Me.Label9.Text = "FCC License:"
        Me.Label9.Top = 0.678!
        Me.Label9.Width = 1.2076!
        '
        'Label10
        '
        Me.Label10.Height = 0.1667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 5.6284!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label10.Tag = ""
        Me.Label10.Text = "School Age License:"
        Me.Label10.Top = 0.5113!
        Me.Label10.Width = 1.2076!
        '
        'Label11
        '
        Me.Label11.Height = 0.1667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.6284!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Pre-School License:"
        Me.Label11.Top = 0.3446!
        Me.Label11.Width = 1.2076!
        '
        'Label12
        '
        Me.Label12.Height = 0.1667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.6284!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Infant License:"
        Me.Label12.Top = 0.178!
        Me.Label12.Width = 1.2076!
        '
        'Label15
        '
        Me.Label15.Height = 0.1667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.4794!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Phone:"
        Me.Label15.Top = 0.179!
        Me.Label15.Width = 0.6445998!
        '
        'Label17
        '
        Me.Label17.Height = 0.1667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.594!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label17.Tag = ""
        Me.Label17.Text = "County:"
        Me.Label17.Top = 1.271!
        Me.Label17.Width = 1.2076!
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "LicenseNoFCC"
        Me.TextBox8.Height = 0.1667!
        Me.TextBox8.Left = 6.7395!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "LicenseNoFCC"
        Me.TextBox8.Top = 0.678!
        Me.TextBox8.Width = 1.2185!
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.DataField = "LicenseNoSchoolAge"
        Me.TextBox9.Height = 0.1667!
        Me.TextBox9.Left = 6.7395!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "LicenseNoSchoolAge"
        Me.TextBox9.Top = 0.5113!
        Me.TextBox9.Width = 1.2181!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.DataField = "LicenseNoPreSchool"
        Me.TextBox10.Height = 0.1667!
        Me.TextBox10.Left = 6.7395!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "LicenseNoPreSchool"
        Me.TextBox10.Top = 0.3446!
        Me.TextBox10.Width = 1.2181!
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = False
        Me.TextBox11.DataField = "LicenseNoInfant"
        Me.TextBox11.Height = 0.1667!
        Me.TextBox11.Left = 6.7395!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "LicenseNoInfant"
        Me.TextBox11.Top = 0.178!
        Me.TextBox11.Width = 1.2181!
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = False
        Me.TextBox15.DataField = "Phone"
        Me.TextBox15.Height = 0.1667!
        Me.TextBox15.Left = 4.124!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "Phone"
        Me.TextBox15.Top = 0.179!
        Me.TextBox15.Width = 1.441401!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "County"
        Me.TextBox17.Height = 0.1667!
        Me.TextBox17.Left = 1.0523!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "County"
        Me.TextBox17.Top = 1.271!
        Me.TextBox17.Width = 2.2287!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "ProviderCityStateZip"
        Me.TextBox18.Height = 0.1667!
        Me.TextBox18.Left = 0.6354!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "=FixCityStateZip([City],[State],[ZipCode])"
        Me.TextBox18.Top = 0.3438!
        Me.TextBox18.Width = 2.7076!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "ProviderAddress"
        Me.TextBox19.Height = 0.1667!
        Me.TextBox19.Left = 0.6354!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "=[Address1] & "" "" & [Address2]"
        Me.TextBox19.Top = 0.1771!
        Me.TextBox19.Width = 2.7076!
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = False
        Me.TextBox20.DataField = "ProviderID"
        Me.TextBox20.Height = 0.1667!
        Me.TextBox20.Left = 0.0104!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
            "gn: left"
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "ProviderID"
        Me.TextBox20.Top = 0.0104!
        Me.TextBox20.Width = 0.6246001!
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = False
        Me.TextBox21.DataField = "ProviderName"
        Me.TextBox21.Height = 0.1667!
        Me.TextBox21.Left = 0.6354!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
            "gn: left"
        Me.TextBox21.Tag = ""
        Me.TextBox21.Text = "ProviderName"
        Me.TextBox21.Top = 0.0104!
        Me.TextBox21.Width = 2.7083!
        '
        'TextBox22
        '
        Me.TextBox22.DataField = "Email"
        Me.TextBox22.Height = 0.1667!
        Me.TextBox22.Left = 4.124!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox22.Tag = ""
        Me.TextBox22.Text = "Email"
        Me.TextBox22.Top = 0.678!
        Me.TextBox22.Width = 1.441401!
        '
        'Label18
        '
        Me.Label18.Height = 0.1667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 3.479!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label18.Tag = ""
        Me.Label18.Text = "Email:"
        Me.Label18.Top = 0.678!
        Me.Label18.Width = 0.6449999!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "MailProviderCityStateZip"
        Me.TextBox1.Height = 0.1667!
        Me.TextBox1.Left = 0.6350001!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "=FixCityStateZip([City],[State],[ZipCode])"
        Me.TextBox1.Top = 0.7287!
        Me.TextBox1.Width = 2.7076!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "MailProviderAddress"
        Me.TextBox2.Height = 0.1667!
        Me.TextBox2.Left = 0.6350001!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "=[Address1] & "" "" & [Address2]"
        Me.TextBox2.Top = 0.562!
        Me.TextBox2.Width = 2.7076!
        '
        'Label1
        '
        Me.Label1.Height = 0.1667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.479!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Cell Phone:"
        Me.Label1.Top = 0.346!
        Me.Label1.Width = 0.6450001!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "CellPhone"
        Me.TextBox3.Height = 0.1667!
        Me.TextBox3.Left = 4.124!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "CellPhone"
        Me.TextBox3.Top = 0.346!
        Me.TextBox3.Width = 1.441!
        '
        'Label2
        '
        Me.Label2.Height = 0.1667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.406!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Home FIPS Code:"
        Me.Label2.Top = 1.271!
        Me.Label2.Width = 1.2806!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "HomeFIPSCode"
        Me.TextBox4.Height = 0.1667!
        Me.TextBox4.Left = 4.59!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "FIPSCountyCode"
        Me.TextBox4.Top = 1.271!
        Me.TextBox4.Width = 0.9749998!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "SubsidyStartDate"
        Me.TextBox6.Height = 0.1667!
        Me.TextBox6.Left = 4.53!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "SubsidyStartDate"
        Me.TextBox6.Top = 1.5!
        Me.TextBox6.Width = 1.035!
        '
        'Label4
        '
        Me.Label4.Height = 0.1667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.406!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Subsidy Start Date:"
        Me.Label4.Top = 1.5!
        Me.Label4.Width = 1.124!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "SubsidyEndDate"
        Me.TextBox5.Height = 0.1667!
        Me.TextBox5.Left = 6.739!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "SubsidyEndDate"
        Me.TextBox5.Top = 1.5!
        Me.TextBox5.Width = 1.091!
        '
        'Label3
        '
        Me.Label3.Height = 0.1667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 5.628!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Subsidy End Date:"
        Me.Label3.Top = 1.5!
        Me.Label3.Width = 1.08!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "ReportMonthYear"
        Me.TextBox7.Height = 0.1667!
        Me.TextBox7.Left = 1.802!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "ReportMonthYear"
        Me.TextBox7.Top = 1.5!
        Me.TextBox7.Width = 1.541!
        '
        'Label5
        '
        Me.Label5.Height = 0.1667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.5940002!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Report Year/Month:"
        Me.Label5.Top = 1.5!
        Me.Label5.Width = 1.208!
        '
        'Label6
        '
        Me.Label6.Height = 0.1667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.5940003!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Combined Contract Code:"
        Me.Label6.Top = 2.146!
        Me.Label6.Width = 1.437!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "CombContractCode"
        Me.TextBox12.Height = 0.1667!
        Me.TextBox12.Left = 2.031!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "CombContractCode"
        Me.TextBox12.Top = 2.146!
        Me.TextBox12.Width = 3.534!
        '
        'Label7
        '
        Me.Label7.Height = 0.1667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.628!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Mail FIPS Code:"
        Me.Label7.Top = 1.271!
        Me.Label7.Width = 1.051!
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = False
        Me.TextBox13.DataField = "MailingFIPSCode"
        Me.TextBox13.Height = 0.1667!
        Me.TextBox13.Left = 6.739!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "MaillingFIPSCode"
        Me.TextBox13.Top = 1.271!
        Me.TextBox13.Width = 0.9199996!
        '
        'Label8
        '
        Me.Label8.Height = 0.1667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.5940002!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label8.Tag = ""
        Me.Label8.Text = "CCTR"
        Me.Label8.Top = 1.75!
        Me.Label8.Width = 0.4579999!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "CCTR"
        Me.TextBox14.Height = 0.1667!
        Me.TextBox14.Left = 0.5940002!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "CCTR"
        Me.TextBox14.Top = 1.917!
        Me.TextBox14.Width = 0.4579999!
        '
        'Label13
        '
        Me.Label13.Height = 0.1667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 1.115!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label13.Tag = ""
        Me.Label13.Text = "CMIG"
        Me.Label13.Top = 1.75!
        Me.Label13.Width = 0.4579999!
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.DataField = "CMIG"
        Me.TextBox16.Height = 0.1667!
        Me.TextBox16.Left = 1.115!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "CMIG"
        Me.TextBox16.Top = 1.917!
        Me.TextBox16.Width = 0.4579999!
        '
        'Label14
        '
        Me.Label14.Height = 0.1667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 1.656!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label14.Tag = ""
        Me.Label14.Text = "CMAP"
        Me.Label14.Top = 1.75!
        Me.Label14.Width = 0.4579999!
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = False
        Me.TextBox23.DataField = "CMAP"
        Me.TextBox23.Height = 0.1667!
        Me.TextBox23.Left = 1.656!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox23.Tag = ""
        Me.TextBox23.Text = "CMAP"
        Me.TextBox23.Top = 1.917!
        Me.TextBox23.Width = 0.4579999!
        '
        'Label16
        '
        Me.Label16.Height = 0.1667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 2.177!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label16.Tag = ""
        Me.Label16.Text = "CSPP"
        Me.Label16.Top = 1.75!
        Me.Label16.Width = 0.4579999!
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = False
        Me.TextBox24.DataField = "CSPP"
        Me.TextBox24.Height = 0.1667!
        Me.TextBox24.Left = 2.177!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox24.Tag = ""
        Me.TextBox24.Text = "CSPP"
        Me.TextBox24.Top = 1.917!
        Me.TextBox24.Width = 0.4579999!
        '
        'Label19
        '
        Me.Label19.Height = 0.1667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.709!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label19.Tag = ""
        Me.Label19.Text = "CFCC"
        Me.Label19.Top = 1.75!
        Me.Label19.Width = 0.4579999!
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = False
        Me.TextBox25.DataField = "CFCC"
        Me.TextBox25.Height = 0.1667!
        Me.TextBox25.Left = 2.709!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox25.Tag = ""
        Me.TextBox25.Text = "CFCC"
        Me.TextBox25.Top = 1.917!
        Me.TextBox25.Width = 0.4579999!
        '
        'Label20
        '
        Me.Label20.Height = 0.1667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.23!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label20.Tag = ""
        Me.Label20.Text = "CAPP"
        Me.Label20.Top = 1.75!
        Me.Label20.Width = 0.4579999!
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = False
        Me.TextBox26.DataField = "CAPP"
        Me.TextBox26.Height = 0.1667!
        Me.TextBox26.Left = 3.23!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = "CAPP"
        Me.TextBox26.Top = 1.917!
        Me.TextBox26.Width = 0.4579999!
        '
        'Label21
        '
        Me.Label21.Height = 0.1667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.802!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label21.Tag = ""
        Me.Label21.Text = "C1AP"
        Me.Label21.Top = 1.75!
        Me.Label21.Width = 0.4579999!
        '
        'TextBox27
        '
        Me.TextBox27.CanGrow = False
        Me.TextBox27.DataField = "C1AP"
        Me.TextBox27.Height = 0.1667!
        Me.TextBox27.Left = 3.802!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox27.Tag = ""
        Me.TextBox27.Text = "C1AP"
        Me.TextBox27.Top = 1.917!
        Me.TextBox27.Width = 0.4579999!
        '
        'Label22
        '
        Me.Label22.Height = 0.1667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.357!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label22.Tag = ""
        Me.Label22.Text = "C2AP"
        Me.Label22.Top = 1.75!
        Me.Label22.Width = 0.4579999!
        '
        'TextBox28
        '
        Me.TextBox28.CanGrow = False
        Me.TextBox28.DataField = "C2AP"
        Me.TextBox28.Height = 0.1667!
        Me.TextBox28.Left = 4.357!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox28.Tag = ""
        Me.TextBox28.Text = "C2AP"
        Me.TextBox28.Top = 1.917!
        Me.TextBox28.Width = 0.4579999!
        '
        'Label23
        '
        Me.Label23.Height = 0.1667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 4.929!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label23.Tag = ""
        Me.Label23.Text = "C3AP"
        Me.Label23.Top = 1.75!
        Me.Label23.Width = 0.4579999!
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = False
        Me.TextBox29.DataField = "C3AP"
        Me.TextBox29.Height = 0.1667!
        Me.TextBox29.Left = 4.929!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox29.Tag = ""
        Me.TextBox29.Text = "C3AP"
        Me.TextBox29.Top = 1.917!
        Me.TextBox29.Width = 0.4579999!
        '
        'Label24
        '
        Me.Label24.Height = 0.1667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.479!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Home Phone:"
        Me.Label24.Top = 0.513!
        Me.Label24.Visible = False
        Me.Label24.Width = 0.8780001!
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = False
        Me.TextBox30.Height = 0.1667!
        Me.TextBox30.Left = 4.357!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox30.Tag = ""
        Me.TextBox30.Text = Nothing
        Me.TextBox30.Top = 0.513!
        Me.TextBox30.Width = 1.208001!
        '
        'Label25
        '
        Me.Label25.Height = 0.1667!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 5.6284!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label25.Tag = ""
        Me.Label25.Text = "License Exempt:"
        Me.Label25.Top = 0.895!
        Me.Label25.Width = 1.2076!
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = False
        Me.TextBox31.DataField = "LicenseExempt"
        Me.TextBox31.Height = 0.1667!
        Me.TextBox31.Left = 6.7395!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox31.Tag = ""
        Me.TextBox31.Text = "LicenseExempt"
        Me.TextBox31.Top = 0.895!
        Me.TextBox31.Width = 1.2185!
        '
        'TextBox32
        '
        Me.TextBox32.DataField = "HomeLanguage"
        Me.TextBox32.Height = 0.1667!
        Me.TextBox32.Left = 4.124001!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.TextBox32.Tag = ""
        Me.TextBox32.Text = "HomeLanguage"
        Me.TextBox32.Top = 0.895!
        Me.TextBox32.Width = 1.441401!
        '
        'Label26
        '
        Me.Label26.Height = 0.1667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 3.479!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Language:"
        Me.Label26.Top = 0.895!
        Me.Label26.Width = 0.6449999!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3})
        Me.ProviderIDFooter.Height = 0.05208333!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'Line3
        '
        Me.Line3.Height = 8.333102E-05!
        Me.Line3.Left = 0.01!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 7.916667!
        Me.Line3.X1 = 0.01!
        Me.Line3.X2 = 7.926667!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 8.333102E-05!
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0.0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0.0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'ReportMonthYear
        '
        Me.ReportMonthYear.DataField = "ReportMonthYear"
        Me.ReportMonthYear.Height = 0.0!
        Me.ReportMonthYear.Name = "ReportMonthYear"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'AB378Report
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportDesigner\Documents\CAREReport" & _
            "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptProvider]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.9583!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ReportMonthYear)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" & _
                    "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line79 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line80 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line44 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text166 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label167 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportMonthYear As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox32 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
