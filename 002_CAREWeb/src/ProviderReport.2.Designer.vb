Partial Class ProviderReport
	Inherits GrapeCity.ActiveReports.SectionReport

	'''<summary>
	''' Required method for Report Designer support - do not modify
	''' the contents of this method with the code editor.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderReport))
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
		Me.txtProviderStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label174 = New GrapeCity.ActiveReports.SectionReportModel.Label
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
		Me.txtReportTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label158 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Line159 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Line160 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.CriteriaHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.txtProviderIDFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtProviderNameFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtProviderTypeFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtZipCodeFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Line81 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Label139 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.txtContractDateFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label142 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label143 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label144 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.txtOnHoldFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtSpanishSpeakingFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtAgencyOwnedCenterFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtPrintAddressFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label149 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.txtSortOrderFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label151 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label167 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.txtPurgeFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label171 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.txtProviderStatusFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label175 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.txtSpecialistFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtDeniedFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label178 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label179 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.txtDivisionIDFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label181 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.txtProgramFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label184 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label188 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.txtProviderLanguageFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label192 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.txtServiceDateFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label200 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.txtStatusDateFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label202 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.txtProSpecialistFilter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label204 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.txtProgramGroup = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.CriteriaFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.SortValueHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.SortValueFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.txtTotalByProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.pCount1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox48 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		CType(Me.txtProviderStatus, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label174, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtReportTotal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtProviderIDFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtProviderNameFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtProviderTypeFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtZipCodeFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label139, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtContractDateFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label142, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label143, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label144, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtOnHoldFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSpanishSpeakingFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAgencyOwnedCenterFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPrintAddressFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSortOrderFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPurgeFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtProviderStatusFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSpecialistFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtDeniedFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label178, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtDivisionIDFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label181, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtProgramFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label184, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label188, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtProviderLanguageFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtServiceDateFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label200, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtStatusDateFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label202, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtProSpecialistFilter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label204, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtProgramGroup, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTotalByProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pCount1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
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
		Me.Detail.CanGrow = false
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderStatus, Me.Label174})
		Me.Detail.Height = 0.1666667!
		Me.Detail.KeepTogether = true
		Me.Detail.Name = "Detail"
		'
		'txtProviderStatus
		'
		Me.txtProviderStatus.DataField = "ProviderStatus"
		Me.txtProviderStatus.Height = 0.1666667!
		Me.txtProviderStatus.Left = 0.6347222!
		Me.txtProviderStatus.Name = "txtProviderStatus"
		Me.txtProviderStatus.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.txtProviderStatus.Tag = ""
		Me.txtProviderStatus.Text = "ProviderStatus"
		Me.txtProviderStatus.Top = 0!
		Me.txtProviderStatus.Width = 2.707639!
		'
		'Label174
		'
		Me.Label174.Height = 0.1666667!
		Me.Label174.HyperLink = Nothing
		Me.Label174.Left = 0.1770833!
		Me.Label174.Name = "Label174"
		Me.Label174.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label174.Tag = ""
		Me.Label174.Text = "Status:"
		Me.Label174.Top = 0!
		Me.Label174.Width = 0.4576389!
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
		Me.ReportInfo1.CanShrink = true
		Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
		Me.ReportInfo1.Height = 0.2!
		Me.ReportInfo1.Left = 0!
		Me.ReportInfo1.Name = "ReportInfo1"
		Me.ReportInfo1.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" & _
			"nt-weight: bold"
		Me.ReportInfo1.Top = 0!
		Me.ReportInfo1.Width = 3.1667!
		'
		'ReportInfo2
		'
		Me.ReportInfo2.CanShrink = true
		Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
		Me.ReportInfo2.Height = 0.2!
		Me.ReportInfo2.Left = 4.792!
		Me.ReportInfo2.Name = "ReportInfo2"
		Me.ReportInfo2.Style = "color: Navy; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" & _
			"nt-weight: bold; text-align: right"
		Me.ReportInfo2.Top = 0!
		Me.ReportInfo2.Width = 3.125!
		'
		'Line44
		'
		Me.Line44.Height = 0!
		Me.Line44.Left = 0!
		Me.Line44.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Line44.LineWeight = 3.0!
		Me.Line44.Name = "Line44"
		Me.Line44.Tag = ""
		Me.Line44.Top = 0!
		Me.Line44.Width = 9.833334!
		Me.Line44.X1 = 0!
		Me.Line44.X2 = 9.833334!
		Me.Line44.Y1 = 0!
		Me.Line44.Y2 = 0!
		'
		'Label119
		'
		Me.Label119.Height = 0.1666667!
		Me.Label119.HyperLink = Nothing
		Me.Label119.Left = 3.600858!
		Me.Label119.Name = "Label119"
		Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
			"ont-weight: normal; text-align: left"
		Me.Label119.Tag = ""
		Me.Label119.Text = "CARE"
		Me.Label119.Top = 0.02083331!
		Me.Label119.Width = 0.7565833!
		'
		'ReportHeader
		'
		Me.ReportHeader.BackColor = System.Drawing.Color.White
		Me.ReportHeader.CanGrow = false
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
		Me.Label52.Text = "Provider Report"
		Me.Label52.Top = 0.04166667!
		Me.Label52.Width = 3.333333!
		'
		'Line79
		'
		Me.Line79.Height = 0!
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
		Me.Line80.Height = 0!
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
		Me.ReportFooter.CanGrow = false
		Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtReportTotal, Me.Label158, Me.Line159, Me.Line160})
		Me.ReportFooter.Height = 0.375!
		Me.ReportFooter.Name = "ReportFooter"
		'
		'txtReportTotal
		'
		Me.txtReportTotal.Height = 0.2083333!
		Me.txtReportTotal.Left = 6.583333!
		Me.txtReportTotal.Name = "txtReportTotal"
		Me.txtReportTotal.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
		Me.txtReportTotal.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
		Me.txtReportTotal.Tag = ""
		Me.txtReportTotal.Text = "=[pcount2]"
		Me.txtReportTotal.Top = 0.125!
		Me.txtReportTotal.Width = 1.333333!
		'
		'Label158
		'
		Me.Label158.Height = 0.2083333!
		Me.Label158.HyperLink = Nothing
		Me.Label158.Left = 4.916667!
		Me.Label158.Name = "Label158"
		Me.Label158.Style = "color: Black; font-weight: bold; text-align: right"
		Me.Label158.Tag = ""
		Me.Label158.Text = "Report Total:"
		Me.Label158.Top = 0.125!
		Me.Label158.Width = 1.583333!
		'
		'Line159
		'
		Me.Line159.Height = 0!
		Me.Line159.Left = 4.916667!
		Me.Line159.LineWeight = 2.0!
		Me.Line159.Name = "Line159"
		Me.Line159.Tag = ""
		Me.Line159.Top = 0.08333334!
		Me.Line159.Width = 3.0!
		Me.Line159.X1 = 4.916667!
		Me.Line159.X2 = 7.916667!
		Me.Line159.Y1 = 0.08333334!
		Me.Line159.Y2 = 0.08333334!
		'
		'Line160
		'
		Me.Line160.Height = 0!
		Me.Line160.Left = 4.916667!
		Me.Line160.LineWeight = 2.0!
		Me.Line160.Name = "Line160"
		Me.Line160.Tag = ""
		Me.Line160.Top = 0.04166667!
		Me.Line160.Width = 3.0!
		Me.Line160.X1 = 4.916667!
		Me.Line160.X2 = 7.916667!
		Me.Line160.Y1 = 0.04166667!
		Me.Line160.Y2 = 0.04166667!
		'
		'CriteriaHeader
		'
		Me.CriteriaHeader.BackColor = System.Drawing.Color.White
		Me.CriteriaHeader.CanGrow = false
		Me.CriteriaHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.txtProviderIDFilter, Me.txtProviderNameFilter, Me.txtProviderTypeFilter, Me.txtZipCodeFilter, Me.Line81, Me.Label139, Me.txtContractDateFilter, Me.Label141, Me.Label142, Me.Label143, Me.Label144, Me.txtOnHoldFilter, Me.txtSpanishSpeakingFilter, Me.txtAgencyOwnedCenterFilter, Me.txtPrintAddressFilter, Me.Label149, Me.txtSortOrderFilter, Me.Label151, Me.Label167, Me.txtPurgeFilter, Me.Label171, Me.txtProviderStatusFilter, Me.Label175, Me.txtSpecialistFilter, Me.txtDeniedFilter, Me.Label178, Me.Label179, Me.txtDivisionIDFilter, Me.Label181, Me.txtProgramFilter, Me.txtEffectiveDate, Me.Label184, Me.Label188, Me.txtProviderLanguageFilter, Me.Label192, Me.txtServiceDateFilter, Me.Label200, Me.txtStatusDateFilter, Me.Label202, Me.txtProSpecialistFilter, Me.Label204, Me.txtProgramGroup, Me.Label21, Me.TextBox24, Me.Label22, Me.TextBox25, Me.Label24, Me.TextBox27, Me.Label27, Me.TextBox30})
		Me.CriteriaHeader.Height = 2.458333!
		Me.CriteriaHeader.Name = "CriteriaHeader"
		Me.CriteriaHeader.Visible = false
		'
		'Label53
		'
		Me.Label53.Height = 0.1666667!
		Me.Label53.HyperLink = Nothing
		Me.Label53.Left = 0.04166667!
		Me.Label53.Name = "Label53"
		Me.Label53.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label53.Tag = ""
		Me.Label53.Text = "Provider ID:"
		Me.Label53.Top = 0.375!
		Me.Label53.Width = 1.333333!
		'
		'Label54
		'
		Me.Label54.Height = 0.1666667!
		Me.Label54.HyperLink = Nothing
		Me.Label54.Left = 0.04166667!
		Me.Label54.Name = "Label54"
		Me.Label54.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label54.Tag = ""
		Me.Label54.Text = "Provider Name Range:"
		Me.Label54.Top = 0.5416667!
		Me.Label54.Width = 1.333333!
		'
		'Label55
		'
		Me.Label55.Height = 0.1666667!
		Me.Label55.HyperLink = Nothing
		Me.Label55.Left = 4.667!
		Me.Label55.Name = "Label55"
		Me.Label55.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label55.Tag = ""
		Me.Label55.Text = "Provider Type:"
		Me.Label55.Top = 0.5420001!
		Me.Label55.Width = 1.25!
		'
		'Label56
		'
		Me.Label56.Height = 0.1666667!
		Me.Label56.HyperLink = Nothing
		Me.Label56.Left = 0.04166679!
		Me.Label56.Name = "Label56"
		Me.Label56.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label56.Tag = ""
		Me.Label56.Text = "Zip Code Range:"
		Me.Label56.Top = 1.208!
		Me.Label56.Width = 1.333333!
		'
		'txtProviderIDFilter
		'
		Me.txtProviderIDFilter.DataField = "Cri_ProviderID"
		Me.txtProviderIDFilter.Height = 0.1666667!
		Me.txtProviderIDFilter.Left = 1.375!
		Me.txtProviderIDFilter.Name = "txtProviderIDFilter"
		Me.txtProviderIDFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtProviderIDFilter.Tag = ""
		Me.txtProviderIDFilter.Text = Nothing
		Me.txtProviderIDFilter.Top = 0.375!
		Me.txtProviderIDFilter.Width = 3.25!
		'
		'txtProviderNameFilter
		'
		Me.txtProviderNameFilter.DataField = "Cri_ProviderNameRange"
		Me.txtProviderNameFilter.Height = 0.1666667!
		Me.txtProviderNameFilter.Left = 1.375!
		Me.txtProviderNameFilter.Name = "txtProviderNameFilter"
		Me.txtProviderNameFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtProviderNameFilter.Tag = ""
		Me.txtProviderNameFilter.Text = Nothing
		Me.txtProviderNameFilter.Top = 0.5416667!
		Me.txtProviderNameFilter.Width = 3.25!
		'
		'txtProviderTypeFilter
		'
		Me.txtProviderTypeFilter.DataField = "Cri_ProviderType"
		Me.txtProviderTypeFilter.Height = 0.1666667!
		Me.txtProviderTypeFilter.Left = 5.917!
		Me.txtProviderTypeFilter.Name = "txtProviderTypeFilter"
		Me.txtProviderTypeFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtProviderTypeFilter.Tag = ""
		Me.txtProviderTypeFilter.Text = Nothing
		Me.txtProviderTypeFilter.Top = 0.5420001!
		Me.txtProviderTypeFilter.Width = 1.958333!
		'
		'txtZipCodeFilter
		'
		Me.txtZipCodeFilter.DataField = "Cri_ZipCodeRange"
		Me.txtZipCodeFilter.Height = 0.1666667!
		Me.txtZipCodeFilter.Left = 1.375!
		Me.txtZipCodeFilter.Name = "txtZipCodeFilter"
		Me.txtZipCodeFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtZipCodeFilter.Tag = ""
		Me.txtZipCodeFilter.Text = Nothing
		Me.txtZipCodeFilter.Top = 1.208!
		Me.txtZipCodeFilter.Width = 3.25!
		'
		'Line81
		'
		Me.Line81.Height = 0!
		Me.Line81.Left = 0!
		Me.Line81.LineColor = System.Drawing.Color.Navy
		Me.Line81.LineWeight = 2.0!
		Me.Line81.Name = "Line81"
		Me.Line81.Tag = ""
		Me.Line81.Top = 2.406!
		Me.Line81.Width = 7.875!
		Me.Line81.X1 = 0!
		Me.Line81.X2 = 7.875!
		Me.Line81.Y1 = 2.406!
		Me.Line81.Y2 = 2.406!
		'
		'Label139
		'
		Me.Label139.Height = 0.1666667!
		Me.Label139.HyperLink = Nothing
		Me.Label139.Left = 0.04166679!
		Me.Label139.Name = "Label139"
		Me.Label139.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label139.Tag = ""
		Me.Label139.Text = "Contract Date Range:"
		Me.Label139.Top = 1.374666!
		Me.Label139.Width = 1.333333!
		'
		'txtContractDateFilter
		'
		Me.txtContractDateFilter.DataField = "Cri_ContractDateRange"
		Me.txtContractDateFilter.Height = 0.1666667!
		Me.txtContractDateFilter.Left = 1.375!
		Me.txtContractDateFilter.Name = "txtContractDateFilter"
		Me.txtContractDateFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtContractDateFilter.Tag = ""
		Me.txtContractDateFilter.Text = Nothing
		Me.txtContractDateFilter.Top = 1.374666!
		Me.txtContractDateFilter.Width = 3.25!
		'
		'Label141
		'
		Me.Label141.Height = 0.1666667!
		Me.Label141.HyperLink = Nothing
		Me.Label141.Left = 4.668!
		Me.Label141.Name = "Label141"
		Me.Label141.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label141.Tag = ""
		Me.Label141.Text = "On Hold:"
		Me.Label141.Top = 1.375333!
		Me.Label141.Width = 1.25!
		'
		'Label142
		'
		Me.Label142.Height = 0.1666667!
		Me.Label142.HyperLink = Nothing
		Me.Label142.Left = 4.668!
		Me.Label142.Name = "Label142"
		Me.Label142.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label142.Tag = ""
		Me.Label142.Text = "Spanish Speaking:"
		Me.Label142.Top = 1.542!
		Me.Label142.Width = 1.25!
		'
		'Label143
		'
		Me.Label143.Height = 0.1666667!
		Me.Label143.HyperLink = Nothing
		Me.Label143.Left = 4.668!
		Me.Label143.Name = "Label143"
		Me.Label143.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label143.Tag = ""
		Me.Label143.Text = "Agency Owned Center:"
		Me.Label143.Top = 0.8753331!
		Me.Label143.Width = 1.333!
		'
		'Label144
		'
		Me.Label144.Height = 0.1666667!
		Me.Label144.HyperLink = Nothing
		Me.Label144.Left = 4.667!
		Me.Label144.Name = "Label144"
		Me.Label144.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label144.Tag = ""
		Me.Label144.Text = "Print Address:"
		Me.Label144.Top = 1.875!
		Me.Label144.Width = 1.25!
		'
		'txtOnHoldFilter
		'
		Me.txtOnHoldFilter.DataField = "Cri_OnHold"
		Me.txtOnHoldFilter.Height = 0.1666667!
		Me.txtOnHoldFilter.Left = 5.918!
		Me.txtOnHoldFilter.Name = "txtOnHoldFilter"
		Me.txtOnHoldFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtOnHoldFilter.Tag = ""
		Me.txtOnHoldFilter.Text = Nothing
		Me.txtOnHoldFilter.Top = 1.375333!
		Me.txtOnHoldFilter.Width = 1.957639!
		'
		'txtSpanishSpeakingFilter
		'
		Me.txtSpanishSpeakingFilter.DataField = "Cri_SpanishSpeaking"
		Me.txtSpanishSpeakingFilter.Height = 0.1666667!
		Me.txtSpanishSpeakingFilter.Left = 5.918!
		Me.txtSpanishSpeakingFilter.Name = "txtSpanishSpeakingFilter"
		Me.txtSpanishSpeakingFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtSpanishSpeakingFilter.Tag = ""
		Me.txtSpanishSpeakingFilter.Text = Nothing
		Me.txtSpanishSpeakingFilter.Top = 1.542!
		Me.txtSpanishSpeakingFilter.Width = 1.958333!
		'
		'txtAgencyOwnedCenterFilter
		'
		Me.txtAgencyOwnedCenterFilter.DataField = "Cri_AgencyOwnedCenter"
		Me.txtAgencyOwnedCenterFilter.Height = 0.1666667!
		Me.txtAgencyOwnedCenterFilter.Left = 5.918!
		Me.txtAgencyOwnedCenterFilter.Name = "txtAgencyOwnedCenterFilter"
		Me.txtAgencyOwnedCenterFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtAgencyOwnedCenterFilter.Tag = ""
		Me.txtAgencyOwnedCenterFilter.Text = Nothing
		Me.txtAgencyOwnedCenterFilter.Top = 0.8753331!
		Me.txtAgencyOwnedCenterFilter.Width = 1.958333!
		'
		'txtPrintAddressFilter
		'
		Me.txtPrintAddressFilter.DataField = "Cri_PrintAddress"
		Me.txtPrintAddressFilter.Height = 0.1666667!
		Me.txtPrintAddressFilter.Left = 5.917!
		Me.txtPrintAddressFilter.Name = "txtPrintAddressFilter"
		Me.txtPrintAddressFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtPrintAddressFilter.Tag = ""
		Me.txtPrintAddressFilter.Text = Nothing
		Me.txtPrintAddressFilter.Top = 1.875!
		Me.txtPrintAddressFilter.Width = 1.958333!
		'
		'Label149
		'
		Me.Label149.Height = 0.1666667!
		Me.Label149.HyperLink = Nothing
		Me.Label149.Left = 4.667!
		Me.Label149.Name = "Label149"
		Me.Label149.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label149.Tag = ""
		Me.Label149.Text = "Sort Order:"
		Me.Label149.Top = 2.041667!
		Me.Label149.Width = 1.25!
		'
		'txtSortOrderFilter
		'
		Me.txtSortOrderFilter.DataField = "Cri_SortOrder"
		Me.txtSortOrderFilter.Height = 0.1666667!
		Me.txtSortOrderFilter.Left = 5.917!
		Me.txtSortOrderFilter.Name = "txtSortOrderFilter"
		Me.txtSortOrderFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtSortOrderFilter.Tag = ""
		Me.txtSortOrderFilter.Text = Nothing
		Me.txtSortOrderFilter.Top = 2.041667!
		Me.txtSortOrderFilter.Width = 1.958333!
		'
		'Label151
		'
		Me.Label151.Height = 0.1666667!
		Me.Label151.HyperLink = Nothing
		Me.Label151.Left = 0.04166667!
		Me.Label151.Name = "Label151"
		Me.Label151.Style = "color: Black; font-weight: bold; text-align: left"
		Me.Label151.Tag = ""
		Me.Label151.Text = "FILTER CRITERIA"
		Me.Label151.Top = 0.04166667!
		Me.Label151.Width = 1.333333!
		'
		'Label167
		'
		Me.Label167.Height = 0.1666667!
		Me.Label167.HyperLink = Nothing
		Me.Label167.Left = 4.668!
		Me.Label167.Name = "Label167"
		Me.Label167.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label167.Tag = ""
		Me.Label167.Text = "Purge:"
		Me.Label167.Top = 1.042!
		Me.Label167.Width = 1.25!
		'
		'txtPurgeFilter
		'
		Me.txtPurgeFilter.DataField = "Cri_Purge"
		Me.txtPurgeFilter.Height = 0.1666667!
		Me.txtPurgeFilter.Left = 5.918!
		Me.txtPurgeFilter.Name = "txtPurgeFilter"
		Me.txtPurgeFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtPurgeFilter.Tag = ""
		Me.txtPurgeFilter.Text = Nothing
		Me.txtPurgeFilter.Top = 1.042!
		Me.txtPurgeFilter.Width = 1.958333!
		'
		'Label171
		'
		Me.Label171.Height = 0.1666667!
		Me.Label171.HyperLink = Nothing
		Me.Label171.Left = 0.04166679!
		Me.Label171.Name = "Label171"
		Me.Label171.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label171.Tag = ""
		Me.Label171.Text = "Provider Status:"
		Me.Label171.Top = 1.708!
		Me.Label171.Width = 1.333333!
		'
		'txtProviderStatusFilter
		'
		Me.txtProviderStatusFilter.DataField = "Cri_ProviderStatus"
		Me.txtProviderStatusFilter.Height = 0.1666667!
		Me.txtProviderStatusFilter.Left = 1.375!
		Me.txtProviderStatusFilter.Name = "txtProviderStatusFilter"
		Me.txtProviderStatusFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtProviderStatusFilter.Tag = ""
		Me.txtProviderStatusFilter.Text = Nothing
		Me.txtProviderStatusFilter.Top = 1.708!
		Me.txtProviderStatusFilter.Width = 3.25!
		'
		'Label175
		'
		Me.Label175.Height = 0.1666667!
		Me.Label175.HyperLink = Nothing
		Me.Label175.Left = 4.667!
		Me.Label175.Name = "Label175"
		Me.Label175.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label175.Tag = ""
		Me.Label175.Text = "Family Specialist:"
		Me.Label175.Top = 0.3753334!
		Me.Label175.Width = 1.25!
		'
		'txtSpecialistFilter
		'
		Me.txtSpecialistFilter.DataField = "Cri_FamilySpecialistName"
		Me.txtSpecialistFilter.Height = 0.1666667!
		Me.txtSpecialistFilter.Left = 5.917!
		Me.txtSpecialistFilter.Name = "txtSpecialistFilter"
		Me.txtSpecialistFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtSpecialistFilter.Tag = ""
		Me.txtSpecialistFilter.Text = Nothing
		Me.txtSpecialistFilter.Top = 0.3753334!
		Me.txtSpecialistFilter.Width = 1.958333!
		'
		'txtDeniedFilter
		'
		Me.txtDeniedFilter.DataField = "Cri_Denied"
		Me.txtDeniedFilter.Height = 0.1666667!
		Me.txtDeniedFilter.Left = 5.918!
		Me.txtDeniedFilter.Name = "txtDeniedFilter"
		Me.txtDeniedFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtDeniedFilter.Tag = ""
		Me.txtDeniedFilter.Text = Nothing
		Me.txtDeniedFilter.Top = 1.208666!
		Me.txtDeniedFilter.Width = 1.958333!
		'
		'Label178
		'
		Me.Label178.Height = 0.1666667!
		Me.Label178.HyperLink = Nothing
		Me.Label178.Left = 4.668!
		Me.Label178.Name = "Label178"
		Me.Label178.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label178.Tag = ""
		Me.Label178.Text = "Denied:"
		Me.Label178.Top = 1.208666!
		Me.Label178.Width = 1.25!
		'
		'Label179
		'
		Me.Label179.Height = 0.1666667!
		Me.Label179.HyperLink = Nothing
		Me.Label179.Left = 0.04166667!
		Me.Label179.Name = "Label179"
		Me.Label179.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label179.Tag = ""
		Me.Label179.Text = "Family Division:"
		Me.Label179.Top = 0.2083333!
		Me.Label179.Width = 1.333333!
		'
		'txtDivisionIDFilter
		'
		Me.txtDivisionIDFilter.DataField = "Cri_DivisionName"
		Me.txtDivisionIDFilter.Height = 0.1666667!
		Me.txtDivisionIDFilter.Left = 1.375!
		Me.txtDivisionIDFilter.Name = "txtDivisionIDFilter"
		Me.txtDivisionIDFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtDivisionIDFilter.Tag = ""
		Me.txtDivisionIDFilter.Text = Nothing
		Me.txtDivisionIDFilter.Top = 0.2083333!
		Me.txtDivisionIDFilter.Width = 3.25!
		'
		'Label181
		'
		Me.Label181.Height = 0.1666667!
		Me.Label181.HyperLink = Nothing
		Me.Label181.Left = 0.04166667!
		Me.Label181.Name = "Label181"
		Me.Label181.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label181.Tag = ""
		Me.Label181.Text = "Program:"
		Me.Label181.Top = 0.7083333!
		Me.Label181.Width = 1.333333!
		'
		'txtProgramFilter
		'
		Me.txtProgramFilter.DataField = "Cri_ProgramName"
		Me.txtProgramFilter.Height = 0.1666667!
		Me.txtProgramFilter.Left = 1.375!
		Me.txtProgramFilter.Name = "txtProgramFilter"
		Me.txtProgramFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtProgramFilter.Tag = ""
		Me.txtProgramFilter.Text = Nothing
		Me.txtProgramFilter.Top = 0.7083333!
		Me.txtProgramFilter.Width = 3.25!
		'
		'txtEffectiveDate
		'
		Me.txtEffectiveDate.DataField = "Cri_EffectiveDateRange"
		Me.txtEffectiveDate.Height = 0.1666667!
		Me.txtEffectiveDate.Left = 1.375!
		Me.txtEffectiveDate.Name = "txtEffectiveDate"
		Me.txtEffectiveDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtEffectiveDate.Tag = ""
		Me.txtEffectiveDate.Text = Nothing
		Me.txtEffectiveDate.Top = 2.041333!
		Me.txtEffectiveDate.Width = 3.25!
		'
		'Label184
		'
		Me.Label184.Height = 0.1666667!
		Me.Label184.HyperLink = Nothing
		Me.Label184.Left = 0.04199994!
		Me.Label184.Name = "Label184"
		Me.Label184.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label184.Tag = ""
		Me.Label184.Text = "Effective Date:"
		Me.Label184.Top = 2.041333!
		Me.Label184.Width = 1.25!
		'
		'Label188
		'
		Me.Label188.Height = 0.1666667!
		Me.Label188.HyperLink = Nothing
		Me.Label188.Left = 4.667!
		Me.Label188.Name = "Label188"
		Me.Label188.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label188.Tag = ""
		Me.Label188.Text = "Provider Language:"
		Me.Label188.Top = 0.7086667!
		Me.Label188.Width = 1.25!
		'
		'txtProviderLanguageFilter
		'
		Me.txtProviderLanguageFilter.DataField = "Cri_ProviderLanguage"
		Me.txtProviderLanguageFilter.Height = 0.1666667!
		Me.txtProviderLanguageFilter.Left = 5.917694!
		Me.txtProviderLanguageFilter.Name = "txtProviderLanguageFilter"
		Me.txtProviderLanguageFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtProviderLanguageFilter.Tag = ""
		Me.txtProviderLanguageFilter.Text = Nothing
		Me.txtProviderLanguageFilter.Top = 0.7086667!
		Me.txtProviderLanguageFilter.Width = 1.957639!
		'
		'Label192
		'
		Me.Label192.Height = 0.1666667!
		Me.Label192.HyperLink = Nothing
		Me.Label192.Left = 0.04166679!
		Me.Label192.Name = "Label192"
		Me.Label192.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label192.Tag = ""
		Me.Label192.Text = "Service Date Range:"
		Me.Label192.Top = 1.541333!
		Me.Label192.Width = 1.333333!
		'
		'txtServiceDateFilter
		'
		Me.txtServiceDateFilter.DataField = "Cri_ServiceDateRange"
		Me.txtServiceDateFilter.Height = 0.1666667!
		Me.txtServiceDateFilter.Left = 1.375!
		Me.txtServiceDateFilter.Name = "txtServiceDateFilter"
		Me.txtServiceDateFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtServiceDateFilter.Tag = ""
		Me.txtServiceDateFilter.Text = Nothing
		Me.txtServiceDateFilter.Top = 1.541333!
		Me.txtServiceDateFilter.Width = 3.25!
		'
		'Label200
		'
		Me.Label200.Height = 0.1666667!
		Me.Label200.HyperLink = Nothing
		Me.Label200.Left = 0.04166679!
		Me.Label200.Name = "Label200"
		Me.Label200.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label200.Tag = ""
		Me.Label200.Text = "Status Date Range:"
		Me.Label200.Top = 1.874666!
		Me.Label200.Width = 1.333333!
		'
		'txtStatusDateFilter
		'
		Me.txtStatusDateFilter.DataField = "Cri_StatusDateRange"
		Me.txtStatusDateFilter.Height = 0.1666667!
		Me.txtStatusDateFilter.Left = 1.375!
		Me.txtStatusDateFilter.Name = "txtStatusDateFilter"
		Me.txtStatusDateFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtStatusDateFilter.Tag = ""
		Me.txtStatusDateFilter.Text = Nothing
		Me.txtStatusDateFilter.Top = 1.874666!
		Me.txtStatusDateFilter.Width = 3.25!
		'
		'Label202
		'
		Me.Label202.Height = 0.1666667!
		Me.Label202.HyperLink = Nothing
		Me.Label202.Left = 0.04166667!
		Me.Label202.Name = "Label202"
		Me.Label202.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label202.Tag = ""
		Me.Label202.Text = "Provider Specialist:"
		Me.Label202.Top = 0.875!
		Me.Label202.Width = 1.333333!
		'
		'txtProSpecialistFilter
		'
		Me.txtProSpecialistFilter.DataField = "Cri_ProviderSpecialistName"
		Me.txtProSpecialistFilter.Height = 0.1666667!
		Me.txtProSpecialistFilter.Left = 1.375!
		Me.txtProSpecialistFilter.Name = "txtProSpecialistFilter"
		Me.txtProSpecialistFilter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtProSpecialistFilter.Tag = ""
		Me.txtProSpecialistFilter.Text = Nothing
		Me.txtProSpecialistFilter.Top = 0.875!
		Me.txtProSpecialistFilter.Width = 3.25!
		'
		'Label204
		'
		Me.Label204.Height = 0.1666667!
		Me.Label204.HyperLink = Nothing
		Me.Label204.Left = 4.668!
		Me.Label204.Name = "Label204"
		Me.Label204.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label204.Tag = ""
		Me.Label204.Text = "Program Group:"
		Me.Label204.Top = 0.209!
		Me.Label204.Width = 1.333333!
		'
		'txtProgramGroup
		'
		Me.txtProgramGroup.DataField = "Cri_ProgramGroupName"
		Me.txtProgramGroup.Height = 0.1666667!
		Me.txtProgramGroup.Left = 5.918!
		Me.txtProgramGroup.Name = "txtProgramGroup"
		Me.txtProgramGroup.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.txtProgramGroup.Tag = ""
		Me.txtProgramGroup.Text = Nothing
		Me.txtProgramGroup.Top = 0.2079999!
		Me.txtProgramGroup.Width = 1.999!
		'
		'Label21
		'
		Me.Label21.Height = 0.1666667!
		Me.Label21.HyperLink = Nothing
		Me.Label21.Left = 0.04200012!
		Me.Label21.Name = "Label21"
		Me.Label21.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label21.Tag = ""
		Me.Label21.Text = "AccreditationStatus:"
		Me.Label21.Top = 2.208333!
		Me.Label21.Width = 1.333!
		'
		'TextBox24
		'
		Me.TextBox24.DataField = "Cri_AccrediationStatus"
		Me.TextBox24.Height = 0.1666667!
		Me.TextBox24.Left = 1.333333!
		Me.TextBox24.Name = "TextBox24"
		Me.TextBox24.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" & _
			"ign: left"
		Me.TextBox24.Tag = ""
		Me.TextBox24.Text = Nothing
		Me.TextBox24.Top = 2.208333!
		Me.TextBox24.Width = 3.259667!
		'
		'Label22
		'
		Me.Label22.Height = 0.1666667!
		Me.Label22.HyperLink = Nothing
		Me.Label22.Left = 4.667!
		Me.Label22.Name = "Label22"
		Me.Label22.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label22.Tag = ""
		Me.Label22.Text = "QRISParticipation Status"
		Me.Label22.Top = 2.208!
		Me.Label22.Width = 1.698!
		'
		'TextBox25
		'
		Me.TextBox25.DataField = "Cri_QRISParticipationStatus"
		Me.TextBox25.Height = 0.1666667!
		Me.TextBox25.Left = 6.142!
		Me.TextBox25.Name = "TextBox25"
		Me.TextBox25.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.TextBox25.Tag = ""
		Me.TextBox25.Text = Nothing
		Me.TextBox25.Top = 2.208!
		Me.TextBox25.Width = 1.732999!
		'
		'Label24
		'
		Me.Label24.Height = 0.1666667!
		Me.Label24.HyperLink = Nothing
		Me.Label24.Left = 4.668!
		Me.Label24.Name = "Label24"
		Me.Label24.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label24.Tag = ""
		Me.Label24.Text = "Direct Deposit:"
		Me.Label24.Top = 1.708!
		Me.Label24.Width = 1.25!
		'
		'TextBox27
		'
		Me.TextBox27.DataField = "Cri_DirectDeposit"
		Me.TextBox27.Height = 0.1666667!
		Me.TextBox27.Left = 5.918!
		Me.TextBox27.Name = "TextBox27"
		Me.TextBox27.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & _
			"align: left"
		Me.TextBox27.Tag = ""
		Me.TextBox27.Text = Nothing
		Me.TextBox27.Top = 1.708!
		Me.TextBox27.Width = 1.958333!
		'
		'CriteriaFooter
		'
		Me.CriteriaFooter.Height = 0!
		Me.CriteriaFooter.Name = "CriteriaFooter"
		Me.CriteriaFooter.Visible = false
		'
		'SortValueHeader
		'
		Me.SortValueHeader.BackColor = System.Drawing.Color.White
		Me.SortValueHeader.CanGrow = false
		Me.SortValueHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.TextBox12, Me.Line2})
		Me.SortValueHeader.DataField = "SortValue"
		Me.SortValueHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
		Me.SortValueHeader.Height = 0.2916667!
		Me.SortValueHeader.Name = "SortValueHeader"
		'
		'Label2
		'
		Me.Label2.Height = 0.25!
		Me.Label2.HyperLink = Nothing
		Me.Label2.Left = 0.0417!
		Me.Label2.Name = "Label2"
		Me.Label2.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: justify"
		Me.Label2.Tag = ""
		Me.Label2.Text = "Provider Type:"
		Me.Label2.Top = 0!
		Me.Label2.Width = 1.25!
		'
		'TextBox12
		'
		Me.TextBox12.CanGrow = false
		Me.TextBox12.DataField = "ProviderType"
		Me.TextBox12.Height = 0.25!
		Me.TextBox12.Left = 1.2917!
		Me.TextBox12.Name = "TextBox12"
		Me.TextBox12.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: justify"
		Me.TextBox12.Tag = ""
		Me.TextBox12.Text = "ProviderType"
		Me.TextBox12.Top = 0!
		Me.TextBox12.Width = 6.25!
		'
		'Line2
		'
		Me.Line2.Height = 0!
		Me.Line2.Left = 0.042!
		Me.Line2.LineWeight = 2.0!
		Me.Line2.Name = "Line2"
		Me.Line2.Tag = ""
		Me.Line2.Top = 0.25!
		Me.Line2.Width = 7.875!
		Me.Line2.X1 = 0.042!
		Me.Line2.X2 = 7.917!
		Me.Line2.Y1 = 0.25!
		Me.Line2.Y2 = 0.25!
		'
		'SortValueFooter
		'
		Me.SortValueFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Label1, Me.txtTotalByProviderType})
		Me.SortValueFooter.Height = 0.3333333!
		Me.SortValueFooter.Name = "SortValueFooter"
		'
		'Line1
		'
		Me.Line1.Height = 0!
		Me.Line1.Left = 4.917!
		Me.Line1.LineWeight = 2.0!
		Me.Line1.Name = "Line1"
		Me.Line1.Tag = ""
		Me.Line1.Top = 0.04!
		Me.Line1.Width = 3.0!
		Me.Line1.X1 = 4.917!
		Me.Line1.X2 = 7.917!
		Me.Line1.Y1 = 0.04!
		Me.Line1.Y2 = 0.04!
		'
		'Label1
		'
		Me.Label1.Height = 0.2083333!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 4.104!
		Me.Label1.Name = "Label1"
		Me.Label1.Style = "color: Black; font-weight: bold; text-align: right"
		Me.Label1.Tag = ""
		Me.Label1.Text = "Total By Provider Type:"
		Me.Label1.Top = 0.0833!
		Me.Label1.Width = 2.396033!
		'
		'txtTotalByProviderType
		'
		Me.txtTotalByProviderType.Height = 0.2083333!
		Me.txtTotalByProviderType.Left = 6.5833!
		Me.txtTotalByProviderType.Name = "txtTotalByProviderType"
		Me.txtTotalByProviderType.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
		Me.txtTotalByProviderType.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
		Me.txtTotalByProviderType.Tag = ""
		Me.txtTotalByProviderType.Text = "=[pcount]"
		Me.txtTotalByProviderType.Top = 0.0833!
		Me.txtTotalByProviderType.Width = 1.333333!
		'
		'ProviderIDHeader
		'
		Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.Label18, Me.pCount1, Me.TextBox1, Me.Label19, Me.TextBox23, Me.Label20, Me.Label23, Me.TextBox26, Me.Label71, Me.TextBox48, Me.Label25, Me.TextBox28, Me.Label26, Me.TextBox29, Me.Label28, Me.TextBox31})
		Me.ProviderIDHeader.DataField = "ProviderID"
		Me.ProviderIDHeader.Height = 2.133333!
		Me.ProviderIDHeader.KeepTogether = true
		Me.ProviderIDHeader.Name = "ProviderIDHeader"
		'
		'Label3
		'
		Me.Label3.Height = 0.1667!
		Me.Label3.HyperLink = Nothing
		Me.Label3.Left = 5.75!
		Me.Label3.Name = "Label3"
		Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label3.Tag = ""
		Me.Label3.Text = "TaxID:"
		Me.Label3.Top = 0.0104!
		Me.Label3.Width = 1.3958!
		'
		'Label4
		'
		Me.Label4.Height = 0.1667!
		Me.Label4.HyperLink = Nothing
		Me.Label4.Left = 5.75!
		Me.Label4.Name = "Label4"
		Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label4.Tag = ""
		Me.Label4.Text = "Contract Date:"
		Me.Label4.Top = 0.1771!
		Me.Label4.Width = 1.3958!
		'
		'Label5
		'
		Me.Label5.Height = 0.1667!
		Me.Label5.HyperLink = Nothing
		Me.Label5.Left = 5.75!
		Me.Label5.Name = "Label5"
		Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label5.Tag = ""
		Me.Label5.Text = "Purge:"
		Me.Label5.Top = 0.3438!
		Me.Label5.Width = 1.3958!
		'
		'Label6
		'
		Me.Label6.Height = 0.1667!
		Me.Label6.HyperLink = Nothing
		Me.Label6.Left = 5.75!
		Me.Label6.Name = "Label6"
		Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label6.Tag = ""
		Me.Label6.Text = "On Hold: "
		Me.Label6.Top = 0.5104!
		Me.Label6.Width = 1.3958!
		'
		'Label7
		'
		Me.Label7.Height = 0.1667!
		Me.Label7.HyperLink = Nothing
		Me.Label7.Left = 5.75!
		Me.Label7.Name = "Label7"
		Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label7.Tag = ""
		Me.Label7.Text = "Agency Owned Center: "
		Me.Label7.Top = 0.6771!
		Me.Label7.Width = 1.3958!
		'
		'Label8
		'
		Me.Label8.Height = 0.1667!
		Me.Label8.HyperLink = Nothing
		Me.Label8.Left = 5.75!
		Me.Label8.Name = "Label8"
		Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label8.Tag = ""
		Me.Label8.Text = "Spanish Speaking:"
		Me.Label8.Top = 0.8434!
		Me.Label8.Width = 1.3958!
		'
		'Label9
		'
		Me.Label9.Height = 0.1667!
		Me.Label9.HyperLink = Nothing
		Me.Label9.Left = 3.3854!
		Me.Label9.Name = "Label9"
		Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label9.Tag = ""
		Me.Label9.Text = "FCC License:"
		Me.Label9.Top = 0.8438!
		Me.Label9.Width = 1.2076!
		'
		'Label10
		'
		Me.Label10.Height = 0.1667!
		Me.Label10.HyperLink = Nothing
		Me.Label10.Left = 3.3854!
		Me.Label10.Name = "Label10"
		Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label10.Tag = ""
		Me.Label10.Text = "School Age License:"
		Me.Label10.Top = 0.6771!
		Me.Label10.Width = 1.2076!
		'
		'Label11
		'
		Me.Label11.Height = 0.1667!
		Me.Label11.HyperLink = Nothing
		Me.Label11.Left = 3.3854!
		Me.Label11.Name = "Label11"
		Me.Label11.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label11.Tag = ""
		Me.Label11.Text = "Pre-School License:"
		Me.Label11.Top = 0.5104!
		Me.Label11.Width = 1.2076!
		'
		'Label12
		'
		Me.Label12.Height = 0.1667!
		Me.Label12.HyperLink = Nothing
		Me.Label12.Left = 3.3854!
		Me.Label12.Name = "Label12"
		Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label12.Tag = ""
		Me.Label12.Text = "Infant License:"
		Me.Label12.Top = 0.3438!
		Me.Label12.Width = 1.2076!
		'
		'Label13
		'
		Me.Label13.Height = 0.1667!
		Me.Label13.HyperLink = Nothing
		Me.Label13.Left = 3.3891!
		Me.Label13.Name = "Label13"
		Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label13.Tag = ""
		Me.Label13.Text = "Language:"
		Me.Label13.Top = 0.1771!
		Me.Label13.Width = 1.2076!
		'
		'Label14
		'
		Me.Label14.Height = 0.1667!
		Me.Label14.HyperLink = Nothing
		Me.Label14.Left = 3.3861!
		Me.Label14.Name = "Label14"
		Me.Label14.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label14.Tag = ""
		Me.Label14.Text = "Provider APID:"
		Me.Label14.Top = 0.0104!
		Me.Label14.Width = 1.2076!
		'
		'Label15
		'
		Me.Label15.Height = 0.1667!
		Me.Label15.HyperLink = Nothing
		Me.Label15.Left = 0.1771!
		Me.Label15.Name = "Label15"
		Me.Label15.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label15.Tag = ""
		Me.Label15.Text = "Phone:"
		Me.Label15.Top = 0.8438!
		Me.Label15.Width = 0.4576!
		'
		'Label16
		'
		Me.Label16.Height = 0.1667!
		Me.Label16.HyperLink = Nothing
		Me.Label16.Left = 0.1771!
		Me.Label16.Name = "Label16"
		Me.Label16.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label16.Tag = ""
		Me.Label16.Text = "Type:"
		Me.Label16.Top = 0.6771!
		Me.Label16.Width = 0.6759!
		'
		'Label17
		'
		Me.Label17.Height = 0.1667!
		Me.Label17.HyperLink = Nothing
		Me.Label17.Left = 0.1771!
		Me.Label17.Name = "Label17"
		Me.Label17.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label17.Tag = ""
		Me.Label17.Text = "Payee:"
		Me.Label17.Top = 0.5104!
		Me.Label17.Width = 1.2076!
		'
		'TextBox2
		'
		Me.TextBox2.CanGrow = false
		Me.TextBox2.DataField = "TaxID"
		Me.TextBox2.Height = 0.1667!
		Me.TextBox2.Left = 7!
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox2.Tag = ""
		Me.TextBox2.Text = "TaxID"
		Me.TextBox2.Top = 0.0104!
		Me.TextBox2.Width = 0.9167!
		'
		'TextBox3
		'
		Me.TextBox3.CanGrow = false
		Me.TextBox3.DataField = "ContractDate"
		Me.TextBox3.Height = 0.1667!
		Me.TextBox3.Left = 7!
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.OutputFormat = "M/d/yyyy"
		Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox3.Tag = ""
		Me.TextBox3.Text = "ContractDate"
		Me.TextBox3.Top = 0.1771!
		Me.TextBox3.Width = 0.9167!
		'
		'TextBox4
		'
		Me.TextBox4.CanGrow = false
		Me.TextBox4.DataField = "PUrge"
		Me.TextBox4.Height = 0.1667!
		Me.TextBox4.Left = 7!
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox4.Tag = ""
		Me.TextBox4.Text = "Purge"
		Me.TextBox4.Top = 0.3438!
		Me.TextBox4.Width = 0.9167!
		'
		'TextBox5
		'
		Me.TextBox5.CanGrow = false
		Me.TextBox5.DataField = "HoldPayments"
		Me.TextBox5.Height = 0.1667!
		Me.TextBox5.Left = 7!
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox5.Tag = ""
		Me.TextBox5.Text = "HoldPayments"
		Me.TextBox5.Top = 0.5104!
		Me.TextBox5.Width = 0.9167!
		'
		'TextBox6
		'
		Me.TextBox6.CanGrow = false
		Me.TextBox6.DataField = "AgencyOwnedCenter"
		Me.TextBox6.Height = 0.1667!
		Me.TextBox6.Left = 7!
		Me.TextBox6.Name = "TextBox6"
		Me.TextBox6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox6.Tag = ""
		Me.TextBox6.Text = "AgencyOwnedCenter"
		Me.TextBox6.Top = 0.6671!
		Me.TextBox6.Width = 0.9167!
		'
		'TextBox7
		'
		Me.TextBox7.CanGrow = false
		Me.TextBox7.DataField = "SpanishSpeaking"
		Me.TextBox7.Height = 0.1667!
		Me.TextBox7.Left = 7!
		Me.TextBox7.Name = "TextBox7"
		Me.TextBox7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox7.Tag = ""
		Me.TextBox7.Text = "SpanishSpeaking"
		Me.TextBox7.Top = 0.8438!
		Me.TextBox7.Width = 0.9167!
		'
		'TextBox8
		'
		Me.TextBox8.CanGrow = false
		Me.TextBox8.DataField = "LicenseNoFCC"
		Me.TextBox8.Height = 0.1667!
		Me.TextBox8.Left = 4.4965!
		Me.TextBox8.Name = "TextBox8"
		Me.TextBox8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox8.Tag = ""
		Me.TextBox8.Text = "LicenseNoFCC"
		Me.TextBox8.Top = 0.8438!
		Me.TextBox8.Width = 1.2185!
		'
		'TextBox9
		'
		Me.TextBox9.CanGrow = false
		Me.TextBox9.DataField = "LicenseNoSchoolAge"
		Me.TextBox9.Height = 0.1667!
		Me.TextBox9.Left = 4.4965!
		Me.TextBox9.Name = "TextBox9"
		Me.TextBox9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox9.Tag = ""
		Me.TextBox9.Text = "LicenseNoSchoolAge"
		Me.TextBox9.Top = 0.6771!
		Me.TextBox9.Width = 1.2181!
		'
		'TextBox10
		'
		Me.TextBox10.CanGrow = false
		Me.TextBox10.DataField = "LicenseNoPreSchool"
		Me.TextBox10.Height = 0.1667!
		Me.TextBox10.Left = 4.4965!
		Me.TextBox10.Name = "TextBox10"
		Me.TextBox10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox10.Tag = ""
		Me.TextBox10.Text = "LicenseNoPreSchool"
		Me.TextBox10.Top = 0.5104!
		Me.TextBox10.Width = 1.2181!
		'
		'TextBox11
		'
		Me.TextBox11.CanGrow = false
		Me.TextBox11.DataField = "LicenseNoInfant"
		Me.TextBox11.Height = 0.1667!
		Me.TextBox11.Left = 4.4965!
		Me.TextBox11.Name = "TextBox11"
		Me.TextBox11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox11.Tag = ""
		Me.TextBox11.Text = "LicenseNoInfant"
		Me.TextBox11.Top = 0.3438!
		Me.TextBox11.Width = 1.2181!
		'
		'TextBox13
		'
		Me.TextBox13.DataField = "ProviderAPID"
		Me.TextBox13.Height = 0.1667!
		Me.TextBox13.Left = 4.496!
		Me.TextBox13.Name = "TextBox13"
		Me.TextBox13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox13.Tag = ""
		Me.TextBox13.Text = "ProviderAPID"
		Me.TextBox13.Top = 0.0104!
		Me.TextBox13.Width = 1.2186!
		'
		'TextBox14
		'
		Me.TextBox14.CanGrow = false
		Me.TextBox14.DataField = "ProviderLanguage"
		Me.TextBox14.Height = 0.1667!
		Me.TextBox14.Left = 4.4965!
		Me.TextBox14.Name = "TextBox14"
		Me.TextBox14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox14.Tag = ""
		Me.TextBox14.Text = "ProviderLanguage"
		Me.TextBox14.Top = 0.1771!
		Me.TextBox14.Width = 1.2181!
		'
		'TextBox15
		'
		Me.TextBox15.CanGrow = false
		Me.TextBox15.DataField = "Phone"
		Me.TextBox15.Height = 0.1667!
		Me.TextBox15.Left = 0.8533!
		Me.TextBox15.Name = "TextBox15"
		Me.TextBox15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox15.Tag = ""
		Me.TextBox15.Text = "Phone"
		Me.TextBox15.Top = 0.8438!
		Me.TextBox15.Width = 2.489!
		'
		'TextBox16
		'
		Me.TextBox16.CanGrow = false
		Me.TextBox16.DataField = "ProviderType"
		Me.TextBox16.Height = 0.1667!
		Me.TextBox16.Left = 0.854!
		Me.TextBox16.Name = "TextBox16"
		Me.TextBox16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox16.Tag = ""
		Me.TextBox16.Text = "ProviderType"
		Me.TextBox16.Top = 0.6771!
		Me.TextBox16.Width = 2.489!
		'
		'TextBox17
		'
		Me.TextBox17.DataField = "PayeeName"
		Me.TextBox17.Height = 0.1667!
		Me.TextBox17.Left = 0.854!
		Me.TextBox17.Name = "TextBox17"
		Me.TextBox17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox17.Tag = ""
		Me.TextBox17.Text = "PayeeName"
		Me.TextBox17.Top = 0.5104!
		Me.TextBox17.Width = 2.489!
		'
		'TextBox18
		'
		Me.TextBox18.CanGrow = false
		Me.TextBox18.DataField = "ProviderCityStateZip"
		Me.TextBox18.Height = 0.1667!
		Me.TextBox18.Left = 0.854!
		Me.TextBox18.Name = "TextBox18"
		Me.TextBox18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox18.Tag = ""
		Me.TextBox18.Text = "=FixCityStateZip([City],[State],[ZipCode])"
		Me.TextBox18.Top = 0.3438!
		Me.TextBox18.Width = 2.489!
		'
		'TextBox19
		'
		Me.TextBox19.CanGrow = false
		Me.TextBox19.DataField = "ProviderAddress"
		Me.TextBox19.Height = 0.1667!
		Me.TextBox19.Left = 0.854!
		Me.TextBox19.Name = "TextBox19"
		Me.TextBox19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox19.Tag = ""
		Me.TextBox19.Text = "=[Address1] & "" "" & [Address2]"
		Me.TextBox19.Top = 0.1771!
		Me.TextBox19.Width = 2.489!
		'
		'TextBox20
		'
		Me.TextBox20.CanGrow = false
		Me.TextBox20.DataField = "ProviderID"
		Me.TextBox20.Height = 0.1667!
		Me.TextBox20.Left = 0.0104!
		Me.TextBox20.Name = "TextBox20"
		Me.TextBox20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" & _
			"ign: left"
		Me.TextBox20.Tag = ""
		Me.TextBox20.Text = "ProviderID"
		Me.TextBox20.Top = 0.0104!
		Me.TextBox20.Width = 0.5833!
		'
		'TextBox21
		'
		Me.TextBox21.CanGrow = false
		Me.TextBox21.DataField = "ProviderName"
		Me.TextBox21.Height = 0.1667!
		Me.TextBox21.Left = 0.6354!
		Me.TextBox21.Name = "TextBox21"
		Me.TextBox21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
			"lign: left"
		Me.TextBox21.Tag = ""
		Me.TextBox21.Text = "ProviderName"
		Me.TextBox21.Top = 0.0104!
		Me.TextBox21.Width = 2.7083!
		'
		'TextBox22
		'
		Me.TextBox22.CanGrow = false
		Me.TextBox22.DataField = "Email"
		Me.TextBox22.Height = 0.1667!
		Me.TextBox22.Left = 0.854!
		Me.TextBox22.Name = "TextBox22"
		Me.TextBox22.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox22.Tag = ""
		Me.TextBox22.Text = "Email"
		Me.TextBox22.Top = 1.187!
		Me.TextBox22.Width = 2.4896!
		'
		'Label18
		'
		Me.Label18.Height = 0.1667!
		Me.Label18.HyperLink = Nothing
		Me.Label18.Left = 0.1779999!
		Me.Label18.Name = "Label18"
		Me.Label18.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label18.Tag = ""
		Me.Label18.Text = "Email:"
		Me.Label18.Top = 1.187!
		Me.Label18.Width = 0.6760001!
		'
		'pCount1
		'
		Me.pCount1.Height = 0.1770833!
		Me.pCount1.Left = 5.908!
		Me.pCount1.Name = "pCount1"
		Me.pCount1.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
		Me.pCount1.SummaryGroup = "SortValueHeader"
		Me.pCount1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.pCount1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
		Me.pCount1.Text = "=1"
		Me.pCount1.Top = 2.05!
		Me.pCount1.Visible = false
		Me.pCount1.Width = 0.3541667!
		'
		'TextBox1
		'
		Me.TextBox1.CanGrow = false
		Me.TextBox1.DataField = "AccreditationStatus"
		Me.TextBox1.Height = 0.1667!
		Me.TextBox1.Left = 1.375!
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox1.Tag = ""
		Me.TextBox1.Text = "AccreditationStatus"
		Me.TextBox1.Top = 1.749!
		Me.TextBox1.Width = 4.238!
		'
		'Label19
		'
		Me.Label19.Height = 0.1667!
		Me.Label19.HyperLink = Nothing
		Me.Label19.Left = 0.167!
		Me.Label19.Name = "Label19"
		Me.Label19.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label19.Tag = ""
		Me.Label19.Text = "AccreditationStatus:"
		Me.Label19.Top = 1.749!
		Me.Label19.Width = 1.198!
		'
		'TextBox23
		'
		Me.TextBox23.CanGrow = false
		Me.TextBox23.DataField = "QRISParticipation"
		Me.TextBox23.Height = 0.1667!
		Me.TextBox23.Left = 1.282!
		Me.TextBox23.Name = "TextBox23"
		Me.TextBox23.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox23.Tag = ""
		Me.TextBox23.Text = "QRISParticipation"
		Me.TextBox23.Top = 1.916!
		Me.TextBox23.Width = 4.331!
		'
		'Label20
		'
		Me.Label20.Height = 0.1667!
		Me.Label20.HyperLink = Nothing
		Me.Label20.Left = 0.167!
		Me.Label20.Name = "Label20"
		Me.Label20.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label20.Tag = ""
		Me.Label20.Text = "QRISParticipation:"
		Me.Label20.Top = 1.916!
		Me.Label20.Width = 1.115!
		'
		'Label23
		'
		Me.Label23.Height = 0.1667!
		Me.Label23.HyperLink = Nothing
		Me.Label23.Left = 5.75!
		Me.Label23.Name = "Label23"
		Me.Label23.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label23.Tag = ""
		Me.Label23.Text = "Direct Deposit:"
		Me.Label23.Top = 1.02!
		Me.Label23.Width = 1.3958!
		'
		'TextBox26
		'
		Me.TextBox26.CanGrow = false
		Me.TextBox26.DataField = "DirectDeposit"
		Me.TextBox26.Height = 0.1667!
		Me.TextBox26.Left = 7!
		Me.TextBox26.Name = "TextBox26"
		Me.TextBox26.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox26.Tag = ""
		Me.TextBox26.Text = "DirectDeposit"
		Me.TextBox26.Top = 1.0204!
		Me.TextBox26.Width = 0.9167!
		'
		'Label71
		'
		Me.Label71.Height = 0.17!
		Me.Label71.HyperLink = Nothing
		Me.Label71.Left = 0.167!
		Me.Label71.Name = "Label71"
		Me.Label71.Style = "font-size: 8pt; font-weight: bold"
		Me.Label71.Text = "Specialist:"
		Me.Label71.Top = 1.415!
		Me.Label71.Width = 1.198!
		'
		'TextBox48
		'
		Me.TextBox48.CanGrow = false
		Me.TextBox48.DataField = "SpecialistName"
		Me.TextBox48.Height = 0.1666667!
		Me.TextBox48.Left = 1.375!
		Me.TextBox48.Name = "TextBox48"
		Me.TextBox48.Style = "color: Black; font-family: Arial; font-size: 8pt; font-weight: normal; text-align" & _
			": left; ddo-char-set: 1"
		Me.TextBox48.Tag = ""
		Me.TextBox48.Text = "SpecialistName"
		Me.TextBox48.Top = 1.415!
		Me.TextBox48.Width = 4.238!
		'
		'Label25
		'
		Me.Label25.Height = 0.1666667!
		Me.Label25.HyperLink = Nothing
		Me.Label25.Left = 3.375!
		Me.Label25.Name = "Label25"
		Me.Label25.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label25.Tag = ""
		Me.Label25.Text = "Service Dates:"
		Me.Label25.Top = 1.02!
		Me.Label25.Width = 1.121!
		'
		'TextBox28
		'
		Me.TextBox28.DataField = "ServiceDateFormatted"
		Me.TextBox28.Height = 0.1667!
		Me.TextBox28.Left = 4.496!
		Me.TextBox28.Name = "TextBox28"
		Me.TextBox28.OutputFormat = ""
		Me.TextBox28.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" & _
			"-align: left; ddo-char-set: 1"
		Me.TextBox28.Tag = ""
		Me.TextBox28.Text = "ServiceDates"
		Me.TextBox28.Top = 1.02!
		Me.TextBox28.Width = 1.219!
		'
		'Label26
		'
		Me.Label26.Height = 0.1667!
		Me.Label26.HyperLink = Nothing
		Me.Label26.Left = 0.177!
		Me.Label26.Name = "Label26"
		Me.Label26.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
		Me.Label26.Tag = ""
		Me.Label26.Text = "Cell Phone:"
		Me.Label26.Top = 1.01!
		Me.Label26.Width = 0.677!
		'
		'TextBox29
		'
		Me.TextBox29.CanGrow = false
		Me.TextBox29.DataField = "CellPhone"
		Me.TextBox29.Height = 0.1667!
		Me.TextBox29.Left = 0.854!
		Me.TextBox29.Name = "TextBox29"
		Me.TextBox29.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
			"align: left"
		Me.TextBox29.Tag = ""
		Me.TextBox29.Text = "Phone"
		Me.TextBox29.Top = 1.01!
		Me.TextBox29.Width = 2.4892!
		'
		'ProviderIDFooter
		'
		Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3})
		Me.ProviderIDFooter.Height = 0.05208333!
		Me.ProviderIDFooter.Name = "ProviderIDFooter"
		'
		'Line3
		'
		Me.Line3.Height = 0.009916669!
		Me.Line3.Left = 0.01!
		Me.Line3.LineWeight = 1.0!
		Me.Line3.Name = "Line3"
		Me.Line3.Top = 8.333102E-05!
		Me.Line3.Width = 7.916667!
		Me.Line3.X1 = 0.01!
		Me.Line3.X2 = 7.926667!
		Me.Line3.Y1 = 0.01!
		Me.Line3.Y2 = 8.333102E-05!
		'
		'ProviderNameHeader
		'
		Me.ProviderNameHeader.DataField = "ProviderName"
		Me.ProviderNameHeader.Height = 0!
		Me.ProviderNameHeader.Name = "ProviderNameHeader"
		'
		'ProviderNameFooter
		'
		Me.ProviderNameFooter.Height = 0!
		Me.ProviderNameFooter.Name = "ProviderNameFooter"
		'
		'Label27
		'
		Me.Label27.Height = 0.1666667!
		Me.Label27.HyperLink = Nothing
		Me.Label27.Left = 0.051!
		Me.Label27.Name = "Label27"
		Me.Label27.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
		Me.Label27.Tag = ""
		Me.Label27.Text = "Payment Technician:"
		Me.Label27.Top = 1.041!
		Me.Label27.Width = 1.333333!
		'
		'TextBox30
		'
		Me.TextBox30.DataField = "Cri_PaymentTechnician"
		Me.TextBox30.Height = 0.1666667!
		Me.TextBox30.Left = 1.365!
		Me.TextBox30.Name = "TextBox30"
		Me.TextBox30.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" & _
			"ign: left"
		Me.TextBox30.Tag = ""
		Me.TextBox30.Text = Nothing
		Me.TextBox30.Top = 1.041!
		Me.TextBox30.Width = 3.228!
		'
		'Label28
		'
		Me.Label28.Height = 0.17!
		Me.Label28.HyperLink = Nothing
		Me.Label28.Left = 0.167!
		Me.Label28.Name = "Label28"
		Me.Label28.Style = "font-size: 8pt; font-weight: bold"
		Me.Label28.Text = "Payment Technician:"
		Me.Label28.Top = 1.582!
		Me.Label28.Width = 1.198!
		'
		'TextBox31
		'
		Me.TextBox31.CanGrow = false
		Me.TextBox31.DataField = "PaymentTechnician"
		Me.TextBox31.Height = 0.1666667!
		Me.TextBox31.Left = 1.375!
		Me.TextBox31.Name = "TextBox31"
		Me.TextBox31.Style = "color: Black; font-family: Arial; font-size: 8pt; font-weight: normal; text-align" & _
			": left; ddo-char-set: 1"
		Me.TextBox31.Tag = ""
		Me.TextBox31.Text = "PaymentTechnician"
		Me.TextBox31.Top = 1.582!
		Me.TextBox31.Width = 4.238!
		'
		'OleDBDataSource1
		'
		OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport" & _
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
		Me.Sections.Add(Me.CriteriaHeader)
		Me.Sections.Add(Me.SortValueHeader)
		Me.Sections.Add(Me.ProviderNameHeader)
		Me.Sections.Add(Me.ProviderIDHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.ProviderIDFooter)
		Me.Sections.Add(Me.ProviderNameFooter)
		Me.Sections.Add(Me.SortValueFooter)
		Me.Sections.Add(Me.CriteriaFooter)
		Me.Sections.Add(Me.PageFooter)
		Me.Sections.Add(Me.ReportFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" & _
			"-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.txtProviderStatus, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label174, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtReportTotal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtProviderIDFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtProviderNameFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtProviderTypeFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtZipCodeFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtContractDateFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label142, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label143, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label144, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtOnHoldFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSpanishSpeakingFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAgencyOwnedCenterFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPrintAddressFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label149, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSortOrderFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPurgeFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label171, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtProviderStatusFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label175, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSpecialistFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtDeniedFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label178, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label179, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtDivisionIDFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label181, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtProgramFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label184, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label188, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtProviderLanguageFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtServiceDateFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label200, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtStatusDateFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label202, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtProSpecialistFilter, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label204, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtProgramGroup, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTotalByProviderType, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pCount1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
	End Sub
End Class
