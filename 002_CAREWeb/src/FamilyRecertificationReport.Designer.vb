Partial Public Class FamilyRecertificationReport
    Inherits GrapeCity.ActiveReports.SectionReport


    'NOTE: The following procedure is required by the Active Reports Designer
    'It can be modified using the Active Reports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyRecertificationReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Line43 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line44 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.txtFamilyCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label167 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildrenCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label172 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CriteriaHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCertStopStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCertStopStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblShowSchedules = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.cmbDivision = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.cmbFamilyTermShow = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.cmbChildTermShow = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.cmbAgencyOwnedCenter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label250 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label256 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label259 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSortBy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label263 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtLanguage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label265 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.chkShowChildren = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chkShowSchedules = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chckRequireActiveSched = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CriteriaFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAOC = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.NoChildrenHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtNoChildren = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.NoChildrenFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Spanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FamilyNameSortHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FamilyNameSortFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.CertStopDateSortHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.CertStopDateSortFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.StartDateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.StartDateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtProviderNameSort = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildrenCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCertStopStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCertStopStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShowSchedules, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDivision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFamilyTermShow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbChildTermShow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAgencyOwnedCenter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label259, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSortBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label263, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLanguage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkShowChildren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkShowSchedules, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chckRequireActiveSched, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAOC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoChildren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Spanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderNameSort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line43, Me.lblTitle})
        Me.PageHeader.Height = 0.4583333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Line43
        '
        Me.Line43.Height = 0!
        Me.Line43.Left = 0!
        Me.Line43.LineColor = System.Drawing.Color.Navy
        Me.Line43.LineWeight = 2!
        Me.Line43.Name = "Line43"
        Me.Line43.Tag = ""
        Me.Line43.Top = 0.4166667!
        Me.Line43.Width = 9.958333!
        Me.Line43.X1 = 0!
        Me.Line43.X2 = 9.958333!
        Me.Line43.Y1 = 0.4166667!
        Me.Line43.Y2 = 0.4166667!
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.3541667!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: Navy; font-size: 20pt; font-weight: bold; text-al" &
    "ign: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Family Recertification Report"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 5.041667!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Height = 0!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.Visible = False
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line44, Me.ReportInfo1, Me.ReportInfo2, Me.Label20})
        Me.PageFooter.Height = 0.4!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line44
        '
        Me.Line44.Height = 0!
        Me.Line44.Left = 0.04166667!
        Me.Line44.LineColor = System.Drawing.Color.Silver
        Me.Line44.LineWeight = 3!
        Me.Line44.Name = "Line44"
        Me.Line44.Tag = ""
        Me.Line44.Top = 0.1666667!
        Me.Line44.Width = 9.833333!
        Me.Line44.X1 = 0.04166667!
        Me.Line44.X2 = 9.875!
        Me.Line44.Y1 = 0.1666667!
        Me.Line44.Y2 = 0.1666667!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2083!
        Me.ReportInfo1.Left = 0.0417!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.1667!
        Me.ReportInfo1.Width = 3.5!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.283!
        Me.ReportInfo2.Left = 6.333!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.1667!
        Me.ReportInfo2.Width = 3.5!
        '
        'Label20
        '
        Me.Label20.Height = 0.1666667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 4.622!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "CARE"
        Me.Label20.Top = 0.205!
        Me.Label20.Width = 0.7565833!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.Visible = False
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyCount, Me.Label167, Me.txtChildrenCount, Me.Label172})
        Me.ReportFooter.Height = 0.5!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'txtFamilyCount
        '
        Me.txtFamilyCount.DataField = "FamilyID"
        Me.txtFamilyCount.DistinctField = "FamilyID"
        Me.txtFamilyCount.Height = 0.2083333!
        Me.txtFamilyCount.Left = 9.166667!
        Me.txtFamilyCount.Name = "txtFamilyCount"
        Me.txtFamilyCount.Style = "color: Black; font-weight: normal; text-align: right"
        Me.txtFamilyCount.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
        Me.txtFamilyCount.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtFamilyCount.Tag = ""
        Me.txtFamilyCount.Text = "=[fcount]"
        Me.txtFamilyCount.Top = 0.04166667!
        Me.txtFamilyCount.Width = 0.7916667!
        '
        'Label167
        '
        Me.Label167.Height = 0.2083333!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 7.916667!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label167.Tag = ""
        Me.Label167.Text = "Total Families:"
        Me.Label167.Top = 0.04166667!
        Me.Label167.Width = 1.03125!
        '
        'txtChildrenCount
        '
        Me.txtChildrenCount.DataField = "ChildID"
        Me.txtChildrenCount.DistinctField = "ChildID"
        Me.txtChildrenCount.Height = 0.2083333!
        Me.txtChildrenCount.Left = 9.166667!
        Me.txtChildrenCount.Name = "txtChildrenCount"
        Me.txtChildrenCount.Style = "color: Black; font-weight: normal; text-align: right"
        Me.txtChildrenCount.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
        Me.txtChildrenCount.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtChildrenCount.Tag = ""
        Me.txtChildrenCount.Text = "=[ccount]"
        Me.txtChildrenCount.Top = 0.2916667!
        Me.txtChildrenCount.Width = 0.7916667!
        '
        'Label172
        '
        Me.Label172.Height = 0.2083333!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 7.916667!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label172.Tag = ""
        Me.Label172.Text = "Total Children:"
        Me.Label172.Top = 0.2916667!
        Me.Label172.Width = 1.03125!
        '
        'CriteriaHeader
        '
        Me.CriteriaHeader.BackColor = System.Drawing.Color.White
        Me.CriteriaHeader.CanGrow = False
        Me.CriteriaHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.txtCertStopStart, Me.Label7, Me.Label8, Me.txtCertStopStop, Me.Label69, Me.lblShowSchedules, Me.txtSpecialistName, Me.Label86, Me.cmbDivision, Me.Label73, Me.cmbFamilyTermShow, Me.Label100, Me.cmbChildTermShow, Me.Label98, Me.cmbAgencyOwnedCenter, Me.Label250, Me.Label256, Me.Label259, Me.txtSortBy, Me.Label263, Me.txtLanguage, Me.Label265, Me.chkShowChildren, Me.chkShowSchedules, Me.chckRequireActiveSched, Me.TextBox7, Me.TextBox13, Me.Label21})
        Me.CriteriaHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.CriteriaHeader.Height = 1.3337!
        Me.CriteriaHeader.Name = "CriteriaHeader"
        Me.CriteriaHeader.Visible = False
        '
        'Label1
        '
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.08333334!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-w" &
    "eight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Criteria"
        Me.Label1.Top = 0!
        Me.Label1.Width = 0.75!
        '
        'txtCertStopStart
        '
        Me.txtCertStopStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStopStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStopStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStopStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStopStart.DataField = "Cri_StartDate"
        Me.txtCertStopStart.Height = 0.1666667!
        Me.txtCertStopStart.Left = 1.364916!
        Me.txtCertStopStart.Name = "txtCertStopStart"
        Me.txtCertStopStart.OutputFormat = "M/d/yyyy"
        Me.txtCertStopStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtCertStopStart.Tag = "SourceCriteria=CertStopFrom;DataType=8"
        Me.txtCertStopStart.Text = "=[Forms]![frptFamilyRecertification]![txtStartDate]"
        Me.txtCertStopStart.Top = 1.125333!
        Me.txtCertStopStart.Width = 0.8333333!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.042!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Certification Stop Date:"
        Me.Label7.Top = 1.125333!
        Me.Label7.Width = 1.290972!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 2.19825!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: norm" &
    "al; text-align: center"
        Me.Label8.Tag = ""
        Me.Label8.Text = "to:"
        Me.Label8.Top = 1.125333!
        Me.Label8.Width = 0.25!
        '
        'txtCertStopStop
        '
        Me.txtCertStopStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStopStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStopStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStopStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertStopStop.DataField = "Cri_StopDate"
        Me.txtCertStopStop.Height = 0.1666667!
        Me.txtCertStopStop.Left = 2.44825!
        Me.txtCertStopStop.Name = "txtCertStopStop"
        Me.txtCertStopStop.OutputFormat = "M/d/yyyy"
        Me.txtCertStopStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtCertStopStop.Tag = "SourceCriteria=CertStopTo;DataType=8"
        Me.txtCertStopStop.Text = "=[Forms]![frptFamilyRecertification]![txtStopDate]"
        Me.txtCertStopStop.Top = 1.125333!
        Me.txtCertStopStop.Width = 0.84375!
        '
        'Label69
        '
        Me.Label69.Height = 0.1666667!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 6.861001!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.Label69.Tag = ""
        Me.Label69.Text = "Show Children:"
        Me.Label69.Top = 0.4996667!
        Me.Label69.Width = 1.375!
        '
        'lblShowSchedules
        '
        Me.lblShowSchedules.Height = 0.1666667!
        Me.lblShowSchedules.HyperLink = Nothing
        Me.lblShowSchedules.Left = 6.861001!
        Me.lblShowSchedules.Name = "lblShowSchedules"
        Me.lblShowSchedules.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-" &
    "size: 8pt; font-weight: normal; text-align: left"
        Me.lblShowSchedules.Tag = ""
        Me.lblShowSchedules.Text = "Show Schedules:"
        Me.lblShowSchedules.Top = 0.708!
        Me.lblShowSchedules.Width = 1.375!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistName.DataField = "Cri_SpecialistName"
        Me.txtSpecialistName.Height = 0.1666667!
        Me.txtSpecialistName.Left = 1.364583!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtSpecialistName.Tag = "SourceCriteria=SpecialistID;DataType=19"
        Me.txtSpecialistName.Text = "=[Forms]![frptFamilyRecertification]![txtSpecialistName]"
        Me.txtSpecialistName.Top = 0.5!
        Me.txtSpecialistName.Width = 1.927083!
        '
        'Label86
        '
        Me.Label86.Height = 0.1666667!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 0.04166667!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.Label86.Tag = ""
        Me.Label86.Text = "Specialist Name:"
        Me.Label86.Top = 0.5!
        Me.Label86.Width = 1.290972!
        '
        'cmbDivision
        '
        Me.cmbDivision.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbDivision.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbDivision.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbDivision.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbDivision.DataField = "Cri_Division"
        Me.cmbDivision.Height = 0.1666667!
        Me.cmbDivision.Left = 1.364583!
        Me.cmbDivision.Name = "cmbDivision"
        Me.cmbDivision.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.cmbDivision.Tag = "SourceCriteria=DivisionID;DataType=19"
        Me.cmbDivision.Text = "=[Forms]![frptFamilyRecertification]![txtDivision]"
        Me.cmbDivision.Top = 0.2916667!
        Me.cmbDivision.Width = 1.926389!
        '
        'Label73
        '
        Me.Label73.Height = 0.1666667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.04166667!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.Label73.Tag = ""
        Me.Label73.Text = "Division:"
        Me.Label73.Top = 0.2916667!
        Me.Label73.Width = 1.290972!
        '
        'cmbFamilyTermShow
        '
        Me.cmbFamilyTermShow.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbFamilyTermShow.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbFamilyTermShow.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbFamilyTermShow.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbFamilyTermShow.DataField = "Cri_FamilyTerm"
        Me.cmbFamilyTermShow.Height = 0.1666667!
        Me.cmbFamilyTermShow.Left = 4.833666!
        Me.cmbFamilyTermShow.Name = "cmbFamilyTermShow"
        Me.cmbFamilyTermShow.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.cmbFamilyTermShow.Tag = "SourceCriteria=FamilyTermShow"
        Me.cmbFamilyTermShow.Text = "=[Forms]![frptFamilyRecertification]![txtFamilyTerm]"
        Me.cmbFamilyTermShow.Top = 0.5!
        Me.cmbFamilyTermShow.Width = 1.916667!
        '
        'Label100
        '
        Me.Label100.Height = 0.1666667!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 3.417!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.Label100.Tag = ""
        Me.Label100.Text = "Family Term:"
        Me.Label100.Top = 0.5!
        Me.Label100.Width = 1.375!
        '
        'cmbChildTermShow
        '
        Me.cmbChildTermShow.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbChildTermShow.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbChildTermShow.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbChildTermShow.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbChildTermShow.DataField = "Cri_ChildTerm"
        Me.cmbChildTermShow.Height = 0.1666667!
        Me.cmbChildTermShow.Left = 4.833666!
        Me.cmbChildTermShow.Name = "cmbChildTermShow"
        Me.cmbChildTermShow.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.cmbChildTermShow.Tag = "SourceCriteria=ChildTermShow"
        Me.cmbChildTermShow.Text = "=[Forms]![frptFamilyRecertification]![txtChildTerm]"
        Me.cmbChildTermShow.Top = 0.7083333!
        Me.cmbChildTermShow.Width = 1.916667!
        '
        'Label98
        '
        Me.Label98.Height = 0.1666667!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 3.417!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.Label98.Tag = ""
        Me.Label98.Text = "Child Term:"
        Me.Label98.Top = 0.7083333!
        Me.Label98.Width = 1.375!
        '
        'cmbAgencyOwnedCenter
        '
        Me.cmbAgencyOwnedCenter.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbAgencyOwnedCenter.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbAgencyOwnedCenter.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbAgencyOwnedCenter.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.cmbAgencyOwnedCenter.DataField = "Cri_AgencyOwned"
        Me.cmbAgencyOwnedCenter.Height = 0.1666667!
        Me.cmbAgencyOwnedCenter.Left = 4.833666!
        Me.cmbAgencyOwnedCenter.Name = "cmbAgencyOwnedCenter"
        Me.cmbAgencyOwnedCenter.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.cmbAgencyOwnedCenter.Tag = "SourceCriteria=ChildTermShow"
        Me.cmbAgencyOwnedCenter.Text = "=[Forms]![frptFamilyRecertification]![txtAgencyOwnedCenter]"
        Me.cmbAgencyOwnedCenter.Top = 0.9166666!
        Me.cmbAgencyOwnedCenter.Width = 1.916667!
        '
        'Label250
        '
        Me.Label250.Height = 0.1666667!
        Me.Label250.HyperLink = Nothing
        Me.Label250.Left = 3.417!
        Me.Label250.Name = "Label250"
        Me.Label250.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.Label250.Tag = ""
        Me.Label250.Text = "Agency Owned Center:"
        Me.Label250.Top = 0.9166666!
        Me.Label250.Width = 1.375!
        '
        'Label256
        '
        Me.Label256.Height = 0.1666667!
        Me.Label256.HyperLink = Nothing
        Me.Label256.Left = 6.861001!
        Me.Label256.Name = "Label256"
        Me.Label256.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.Label256.Tag = ""
        Me.Label256.Text = "Require Acitve Sched:"
        Me.Label256.Top = 0.292!
        Me.Label256.Width = 1.375!
        '
        'Label259
        '
        Me.Label259.Height = 0.1666667!
        Me.Label259.HyperLink = Nothing
        Me.Label259.Left = 3.416667!
        Me.Label259.Name = "Label259"
        Me.Label259.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.Label259.Tag = ""
        Me.Label259.Text = "Sort By:"
        Me.Label259.Top = 0.2920001!
        Me.Label259.Width = 1.375334!
        '
        'txtSortBy
        '
        Me.txtSortBy.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSortBy.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSortBy.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSortBy.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSortBy.DataField = "Cri_SortBy"
        Me.txtSortBy.Height = 0.1666667!
        Me.txtSortBy.Left = 4.834!
        Me.txtSortBy.Name = "txtSortBy"
        Me.txtSortBy.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.txtSortBy.Tag = "SourceCriteria=ChildTermShow"
        Me.txtSortBy.Text = "=[Forms]![frptFamilyRecertification]![cmbSortOption].[Column](1)"
        Me.txtSortBy.Top = 0.292!
        Me.txtSortBy.Width = 1.916667!
        '
        'Label263
        '
        Me.Label263.Height = 0.1666667!
        Me.Label263.HyperLink = Nothing
        Me.Label263.Left = 0.042!
        Me.Label263.Name = "Label263"
        Me.Label263.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.Label263.Tag = ""
        Me.Label263.Text = "Program Group:"
        Me.Label263.Top = 0.9170001!
        Me.Label263.Width = 1.290972!
        '
        'txtLanguage
        '
        Me.txtLanguage.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLanguage.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLanguage.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLanguage.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtLanguage.DataField = "Cri_Language"
        Me.txtLanguage.Height = 0.1666667!
        Me.txtLanguage.Left = 4.833666!
        Me.txtLanguage.Name = "txtLanguage"
        Me.txtLanguage.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: norm" &
    "al; text-align: left"
        Me.txtLanguage.Tag = ""
        Me.txtLanguage.Text = "=[Forms]![frptFamilyRecertification]![txtLanguage]"
        Me.txtLanguage.Top = 1.125!
        Me.txtLanguage.Width = 1.916667!
        '
        'Label265
        '
        Me.Label265.Height = 0.1666667!
        Me.Label265.HyperLink = Nothing
        Me.Label265.Left = 3.417!
        Me.Label265.Name = "Label265"
        Me.Label265.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.Label265.Tag = ""
        Me.Label265.Text = "Language:"
        Me.Label265.Top = 1.125!
        Me.Label265.Width = 1.375!
        '
        'chkShowChildren
        '
        Me.chkShowChildren.DataField = "=[Forms]![frptFamilyRecertification]![chkShowChildren]"
        Me.chkShowChildren.Height = 0.1667!
        Me.chkShowChildren.Left = 8.277668!
        Me.chkShowChildren.Name = "chkShowChildren"
        Me.chkShowChildren.Style = ""
        Me.chkShowChildren.Text = "CheckBox1"
        Me.chkShowChildren.Top = 0.5413!
        Me.chkShowChildren.Width = 0.1806!
        '
        'chkShowSchedules
        '
        Me.chkShowSchedules.Height = 0.1667!
        Me.chkShowSchedules.Left = 8.277668!
        Me.chkShowSchedules.Name = "chkShowSchedules"
        Me.chkShowSchedules.Style = ""
        Me.chkShowSchedules.Text = "=[Forms]![frptFamilyRecertification]![chkShowSchedules]"
        Me.chkShowSchedules.Top = 0.7497!
        Me.chkShowSchedules.Width = 0.1806!
        '
        'chckRequireActiveSched
        '
        Me.chckRequireActiveSched.DataField = "Cri_RequiredActiveSchedule"
        Me.chckRequireActiveSched.Height = 0.1667!
        Me.chckRequireActiveSched.Left = 8.278001!
        Me.chckRequireActiveSched.Name = "chckRequireActiveSched"
        Me.chckRequireActiveSched.Style = "color: Black"
        Me.chckRequireActiveSched.Text = "CheckBox1"
        Me.chckRequireActiveSched.Top = 0.292!
        Me.chckRequireActiveSched.Width = 0.1806!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.DataField = "Cri_ProgramGroup"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 1.364333!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.TextBox7.Tag = "SourceCriteria=SpecialistID;DataType=19"
        Me.TextBox7.Text = "=[Forms]![frptFamilyRecertification]![txtSpecialistName]"
        Me.TextBox7.Top = 0.9166667!
        Me.TextBox7.Width = 1.927083!
        '
        'TextBox13
        '
        Me.TextBox13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.DataField = "Cri_ProviderName"
        Me.TextBox13.Height = 0.1666667!
        Me.TextBox13.Left = 1.363916!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.TextBox13.Tag = "SourceCriteria=SpecialistID;DataType=19"
        Me.TextBox13.Text = "=[Forms]![frptFamilyRecertification]![txtSpecialistName]"
        Me.TextBox13.Top = 0.708!
        Me.TextBox13.Width = 1.927083!
        '
        'Label21
        '
        Me.Label21.Height = 0.1666667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.04099989!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Provider Name:"
        Me.Label21.Top = 0.708!
        Me.Label21.Width = 1.290972!
        '
        'CriteriaFooter
        '
        Me.CriteriaFooter.Height = 0!
        Me.CriteriaFooter.Name = "CriteriaFooter"
        Me.CriteriaFooter.Visible = False
        '
        'ScheduleIDHeader
        '
        Me.ScheduleIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label15, Me.Label2, Me.Label3, Me.Label4, Me.Line1, Me.Label5, Me.Label6, Me.Label9, Me.txtStartDate, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.txtAOC, Me.TextBox8, Me.Line2, Me.TextBox11, Me.TextBox12})
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 0.6138889!
        Me.ScheduleIDHeader.KeepTogether = True
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        '
        'Label15
        '
        Me.Label15.Height = 0.1667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.8333!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: bold; text-align: center"
        Me.Label15.Text = "Stop Date:"
        Me.Label15.Top = 0.4167!
        Me.Label15.Width = 0.75!
        '
        'Label2
        '
        Me.Label2.Height = 0.1667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.8333!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: bold; text-align: center"
        Me.Label2.Text = "Start Date:"
        Me.Label2.Top = 0.25!
        Me.Label2.Width = 0.75!
        '
        'Label3
        '
        Me.Label3.Height = 0.1667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.8333!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: bold; text-align: justify"
        Me.Label3.Text = "Schedule ID:"
        Me.Label3.Top = 0.0833!
        Me.Label3.Width = 0.75!
        '
        'Label4
        '
        Me.Label4.Height = 0.1667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.6667!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: bold; text-align: justify"
        Me.Label4.Text = "Provider Name:"
        Me.Label4.Top = 0.0833!
        Me.Label4.Width = 0.9167!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.8438!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.0417!
        Me.Line1.Width = 9.114201!
        Me.Line1.X1 = 0.8438!
        Me.Line1.X2 = 9.958!
        Me.Line1.Y1 = 0.0417!
        Me.Line1.Y2 = 0.0417!
        '
        'Label5
        '
        Me.Label5.Height = 0.1667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.667!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: bold; text-align: left"
        Me.Label5.Text = "Main Address:"
        Me.Label5.Top = 0.25!
        Me.Label5.Width = 0.9167!
        '
        'Label6
        '
        Me.Label6.Height = 0.1667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 6.25!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: bold; text-align: justify"
        Me.Label6.Text = "Agency Owned Center:"
        Me.Label6.Top = 0.0833!
        Me.Label6.Width = 1.375!
        '
        'Label9
        '
        Me.Label9.Height = 0.1667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 6.25!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: bold; text-align: left"
        Me.Label9.Text = "Mailing Address:"
        Me.Label9.Top = 0.25!
        Me.Label9.Width = 1.375!
        '
        'txtStartDate
        '
        Me.txtStartDate.CanGrow = False
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1667!
        Me.txtStartDate.Left = 1.5833!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = "M/d/yyyy"
        Me.txtStartDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 0.25!
        Me.txtStartDate.Width = 1.0!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "StopDate"
        Me.TextBox1.Height = 0.1667!
        Me.TextBox1.Left = 1.5833!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = "M/d/yyyy"
        Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "StopDate"
        Me.TextBox1.Top = 0.4167!
        Me.TextBox1.Width = 1.0!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "ProviderName"
        Me.TextBox2.Height = 0.1667!
        Me.TextBox2.Left = 3.5833!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "ProviderName"
        Me.TextBox2.Top = 0.0833!
        Me.TextBox2.Width = 2.5833!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "Address1"
        Me.TextBox3.Height = 0.1667!
        Me.TextBox3.Left = 3.5826!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "Address1"
        Me.TextBox3.Top = 0.25!
        Me.TextBox3.Width = 2.5833!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "MainCityStateZip"
        Me.TextBox4.Height = 0.1667!
        Me.TextBox4.Left = 3.5826!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "=Trim..."
        Me.TextBox4.Top = 0.4167!
        Me.TextBox4.Width = 2.5833!
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.DataField = "MailAddress1"
        Me.TextBox5.Height = 0.1667!
        Me.TextBox5.Left = 7.625!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "MailAddress1"
        Me.TextBox5.Top = 0.25!
        Me.TextBox5.Width = 2.375!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "MailingCityStateZip"
        Me.TextBox6.Height = 0.1667!
        Me.TextBox6.Left = 7.625!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "=Trim..."
        Me.TextBox6.Top = 0.4167!
        Me.TextBox6.Width = 2.375!
        '
        'txtAOC
        '
        Me.txtAOC.CanGrow = False
        Me.txtAOC.DataField = "AgencyOwnedCenterFormatted"
        Me.txtAOC.Height = 0.1667!
        Me.txtAOC.Left = 7.6285!
        Me.txtAOC.Name = "txtAOC"
        Me.txtAOC.OutputFormat = ""
        Me.txtAOC.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAOC.Tag = ""
        Me.txtAOC.Text = "AgencyOwnedCenter"
        Me.txtAOC.Top = 0.0833!
        Me.txtAOC.Width = 0.3615001!
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "NoSchedule"
        Me.TextBox8.Height = 0.1667!
        Me.TextBox8.Left = 1.5833!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "=..."
        Me.TextBox8.Top = 0.0833!
        Me.TextBox8.Width = 1.0!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line2.LineWeight = 2!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.6!
        Me.Line2.Width = 9.958333!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 9.958333!
        Me.Line2.Y1 = 0.6!
        Me.Line2.Y2 = 0.6!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "FamilyID"
        Me.TextBox11.DistinctField = "FamilyID"
        Me.TextBox11.Height = 0.2083333!
        Me.TextBox11.Left = 0!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: Aqua; color: Black; font-weight: normal; text-align: right"
        Me.TextBox11.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
        Me.TextBox11.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "=[fcount]"
        Me.TextBox11.Top = 0!
        Me.TextBox11.Visible = False
        Me.TextBox11.Width = 0.7916667!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "ChildID"
        Me.TextBox12.DistinctField = "ChildID"
        Me.TextBox12.Height = 0.2083333!
        Me.TextBox12.Left = 0!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: Aqua; color: Black; font-weight: normal; text-align: right"
        Me.TextBox12.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
        Me.TextBox12.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "=[ccount]"
        Me.TextBox12.Top = 0.208!
        Me.TextBox12.Visible = False
        Me.TextBox12.Width = 0.7916667!
        '
        'ScheduleIDFooter
        '
        Me.ScheduleIDFooter.Height = 0!
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        Me.ScheduleIDFooter.Visible = False
        '
        'ProgramNameHeader
        '
        Me.ProgramNameHeader.CanShrink = True
        Me.ProgramNameHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label10, Me.TextBox9})
        Me.ProgramNameHeader.DataField = "ProgramName"
        Me.ProgramNameHeader.Height = 0.2917!
        Me.ProgramNameHeader.KeepTogether = True
        Me.ProgramNameHeader.Name = "ProgramNameHeader"
        '
        'Label10
        '
        Me.Label10.Height = 0.1667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.8333!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: bold; text-align: justify"
        Me.Label10.Text = "Program Name:"
        Me.Label10.Top = 0.0833!
        Me.Label10.Width = 0.9167!
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.DataField = "ProgramName"
        Me.TextBox9.Height = 0.1667!
        Me.TextBox9.Left = 1.75!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "ProgramName"
        Me.TextBox9.Top = 0.0833!
        Me.TextBox9.Width = 2.75!
        '
        'ProgramNameFooter
        '
        Me.ProgramNameFooter.Height = 0!
        Me.ProgramNameFooter.Name = "ProgramNameFooter"
        Me.ProgramNameFooter.Visible = False
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox10, Me.txtChildID, Me.Label11, Me.CheckBox2, Me.Line3})
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0.292!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.DataField = "ChildNameDisplay"
        Me.TextBox10.Height = 0.1667!
        Me.TextBox10.Left = 0.4583!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "=..."
        Me.TextBox10.Top = 0.0833!
        Me.TextBox10.Width = 2.5833!
        '
        'txtChildID
        '
        Me.txtChildID.CanGrow = False
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1667!
        Me.txtChildID.Left = 6.9167!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.0833!
        Me.txtChildID.Visible = False
        Me.txtChildID.Width = 1.0!
        '
        'Label11
        '
        Me.Label11.Height = 0.1667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 9.3958!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: bold; text-align: center"
        Me.Label11.Text = "Term:"
        Me.Label11.Top = 0.0833!
        Me.Label11.Width = 0.375!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "ChildTerm"
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 9.7708!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "ChildTerm"
        Me.CheckBox2.Top = 0.0833!
        Me.CheckBox2.Width = 0.1806!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.458!
        Me.Line3.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line3.LineWeight = 0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.292!
        Me.Line3.Width = 9.489199!
        Me.Line3.X1 = 0.458!
        Me.Line3.X2 = 9.947199!
        Me.Line3.Y1 = 0.292!
        Me.Line3.Y2 = 0.292!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        Me.ChildIDFooter.Visible = False
        '
        'NoChildrenHeader
        '
        Me.NoChildrenHeader.CanGrow = False
        Me.NoChildrenHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNoChildren})
        Me.NoChildrenHeader.Height = 0.2917!
        Me.NoChildrenHeader.KeepTogether = True
        Me.NoChildrenHeader.Name = "NoChildrenHeader"
        '
        'txtNoChildren
        '
        Me.txtNoChildren.CanGrow = False
        Me.txtNoChildren.DataField = "NoChildren"
        Me.txtNoChildren.Height = 0.1667!
        Me.txtNoChildren.Left = 0.4583!
        Me.txtNoChildren.Name = "txtNoChildren"
        Me.txtNoChildren.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.txtNoChildren.Tag = ""
        Me.txtNoChildren.Text = "=..."
        Me.txtNoChildren.Top = 0.0417!
        Me.txtNoChildren.Width = 3.0!
        '
        'NoChildrenFooter
        '
        Me.NoChildrenFooter.Height = 0!
        Me.NoChildrenFooter.Name = "NoChildrenFooter"
        Me.NoChildrenFooter.Visible = False
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox14, Me.Label12, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.Label13, Me.Label14, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.Spanish, Me.CheckBox1, Me.Label26, Me.TextBox22})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 0.4167!
        Me.FamilyIDHeader.KeepTogether = True
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "=[FamilyID] + "" - "" + [FamilyName]"
        Me.TextBox14.Height = 0.1667!
        Me.TextBox14.Left = 0.04515076!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "=...."
        Me.TextBox14.Top = 0.04165!
        Me.TextBox14.Width = 2.75!
        '
        'Label12
        '
        Me.Label12.Height = 0.1667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.349!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: bold; text-align: justify"
        Me.Label12.Text = "Case Number:"
        Me.Label12.Top = 0.208!
        Me.Label12.Width = 0.7503!
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = False
        Me.TextBox15.DataField = "CaseNumber"
        Me.TextBox15.Height = 0.1667!
        Me.TextBox15.Left = 3.099!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "CaseNumber"
        Me.TextBox15.Top = 0.20835!
        Me.TextBox15.Width = 0.7171509!
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.DataField = "PrimaryHomePhone"
        Me.TextBox16.Height = 0.1667!
        Me.TextBox16.Left = 4.399451!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "PrimaryHomePhone"
        Me.TextBox16.Top = 0.20835!
        Me.TextBox16.Width = 0.8333!
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = False
        Me.TextBox17.DataField = "CertStartDate"
        Me.TextBox17.Height = 0.1667!
        Me.TextBox17.Left = 5.819451!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = "M/d/yyyy"
        Me.TextBox17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "CertStartDate"
        Me.TextBox17.Top = 0.20835!
        Me.TextBox17.Width = 0.6419997!
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = False
        Me.TextBox18.DataField = "CertStopDate"
        Me.TextBox18.Height = 0.1667!
        Me.TextBox18.Left = 7.044451!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = "M/d/yyyy"
        Me.TextBox18.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "CertStopDate"
        Me.TextBox18.Top = 0.20835!
        Me.TextBox18.Width = 0.7086!
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = False
        Me.TextBox19.DataField = "Status"
        Me.TextBox19.Height = 0.1667!
        Me.TextBox19.Left = 8.11845!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "Status"
        Me.TextBox19.Top = 0.20835!
        Me.TextBox19.Width = 0.6349998!
        '
        'Label13
        '
        Me.Label13.Height = 0.1667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.816151!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: bold; text-align: justify"
        Me.Label13.Text = "Telephone:"
        Me.Label13.Top = 0.20835!
        Me.Label13.Width = 0.5833001!
        '
        'Label14
        '
        Me.Label14.Height = 0.1667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 5.232452!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: bold; text-align: justify"
        Me.Label14.Text = "Cert. Start:"
        Me.Label14.Top = 0.20835!
        Me.Label14.Width = 0.5862994!
        '
        'Label16
        '
        Me.Label16.Height = 0.1667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 6.461452!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: bold; text-align: justify"
        Me.Label16.Text = "Cert. Stop:"
        Me.Label16.Top = 0.20835!
        Me.Label16.Width = 0.5833006!
        '
        'Label17
        '
        Me.Label17.Height = 0.1667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 7.753451!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: bold; text-align: justify"
        Me.Label17.Text = "Status:"
        Me.Label17.Top = 0.20835!
        Me.Label17.Width = 0.3653002!
        '
        'Label18
        '
        Me.Label18.Height = 0.1667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 9.399249!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: bold; text-align: justify"
        Me.Label18.Text = "Term:"
        Me.Label18.Top = 0.20835!
        Me.Label18.Width = 0.375!
        '
        'Label19
        '
        Me.Label19.Height = 0.1667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 8.75345!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: bold; text-align: justify"
        Me.Label19.Text = "Spanish:"
        Me.Label19.Top = 0.20835!
        Me.Label19.Width = 0.4584007!
        '
        'Spanish
        '
        Me.Spanish.DataField = "Spanish"
        Me.Spanish.Height = 0.1667!
        Me.Spanish.Left = 9.211749!
        Me.Spanish.Name = "Spanish"
        Me.Spanish.Style = ""
        Me.Spanish.Text = "Spanish"
        Me.Spanish.Top = 0.20835!
        Me.Spanish.Width = 0.1806!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "FamilyTerm"
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 9.774249!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "FamilyTerm"
        Me.CheckBox1.Top = 0.20835!
        Me.CheckBox1.Width = 0.1806!
        '
        'Label26
        '
        Me.Label26.Height = 0.1667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.083!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; f" &
    "ont-weight: bold; text-align: justify"
        Me.Label26.Text = "Primary Specialist:"
        Me.Label26.Top = 0.20835!
        Me.Label26.Width = 1.095!
        '
        'TextBox22
        '
        Me.TextBox22.DataField = "PrimarySpecialistName"
        Me.TextBox22.Height = 0.1667!
        Me.TextBox22.Left = 1.052!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox22.Tag = ""
        Me.TextBox22.Text = "SpecialistName"
        Me.TextBox22.Top = 0.20835!
        Me.TextBox22.Width = 1.243!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Height = 0!
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        Me.FamilyIDFooter.Visible = False
        '
        'FamilyNameSortHeader
        '
        Me.FamilyNameSortHeader.DataField = "FamilyNameSort"
        Me.FamilyNameSortHeader.Height = 0!
        Me.FamilyNameSortHeader.Name = "FamilyNameSortHeader"
        '
        'FamilyNameSortFooter
        '
        Me.FamilyNameSortFooter.Height = 0!
        Me.FamilyNameSortFooter.Name = "FamilyNameSortFooter"
        '
        'CertStopDateSortHeader
        '
        Me.CertStopDateSortHeader.DataField = "CertStopDateSort"
        Me.CertStopDateSortHeader.Height = 0!
        Me.CertStopDateSortHeader.Name = "CertStopDateSortHeader"
        '
        'CertStopDateSortFooter
        '
        Me.CertStopDateSortFooter.Height = 0!
        Me.CertStopDateSortFooter.Name = "CertStopDateSortFooter"
        '
        'ChildNameHeader
        '
        Me.ChildNameHeader.DataField = "ChildName"
        Me.ChildNameHeader.Height = 0!
        Me.ChildNameHeader.Name = "ChildNameHeader"
        '
        'ChildNameFooter
        '
        Me.ChildNameFooter.Height = 0!
        Me.ChildNameFooter.Name = "ChildNameFooter"
        '
        'StartDateHeader
        '
        Me.StartDateHeader.DataField = "StartDate"
        Me.StartDateHeader.Height = 0!
        Me.StartDateHeader.Name = "StartDateHeader"
        '
        'StartDateFooter
        '
        Me.StartDateFooter.Height = 0!
        Me.StartDateFooter.Name = "StartDateFooter"
        '
        'GroupNameHeader
        '
        Me.GroupNameHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderNameSort})
        Me.GroupNameHeader.DataField = "ProviderNameSort"
        Me.GroupNameHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupNameHeader.Name = "GroupNameHeader"
        '
        'txtProviderNameSort
        '
        Me.txtProviderNameSort.CanGrow = False
        Me.txtProviderNameSort.DataField = "ProviderNameSort"
        Me.txtProviderNameSort.DistinctField = ""
        Me.txtProviderNameSort.Height = 0.2292!
        Me.txtProviderNameSort.Left = 0.08299994!
        Me.txtProviderNameSort.Name = "txtProviderNameSort"
        Me.txtProviderNameSort.Style = "background-color: LightGrey; color: Black"
        Me.txtProviderNameSort.SummaryGroup = ""
        Me.txtProviderNameSort.Text = Nothing
        Me.txtProviderNameSort.Top = 0.0104!
        Me.txtProviderNameSort.Width = 9.792!
        '
        'GroupNameFooter
        '
        Me.GroupNameFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label25, Me.TextBox20, Me.Label22, Me.TextBox21, Me.Label23, Me.Line4, Me.Label24})
        Me.GroupNameFooter.Height = 0.7250001!
        Me.GroupNameFooter.Name = "GroupNameFooter"
        '
        'Label25
        '
        Me.Label25.DataField = "ProviderNameSort"
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 2.017!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Total Children"
        Me.Label25.Top = 0.342!
        Me.Label25.Width = 5.78125!
        '
        'TextBox20
        '
        Me.TextBox20.DataField = "FamilyID"
        Me.TextBox20.DistinctField = "FamilyID"
        Me.TextBox20.Height = 0.2083333!
        Me.TextBox20.Left = 9.163001!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "color: Black; font-weight: normal; text-align: right"
        Me.TextBox20.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
        Me.TextBox20.SummaryGroup = "GroupNameHeader"
        Me.TextBox20.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "=[fcount]"
        Me.TextBox20.Top = 0.09200001!
        Me.TextBox20.Width = 0.7916667!
        '
        'Label22
        '
        Me.Label22.Height = 0.2083333!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 7.913!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Total Families:"
        Me.Label22.Top = 0.09200001!
        Me.Label22.Width = 1.03125!
        '
        'TextBox21
        '
        Me.TextBox21.DataField = "ChildID"
        Me.TextBox21.DistinctField = "ChildID"
        Me.TextBox21.Height = 0.2083333!
        Me.TextBox21.Left = 9.163001!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "color: Black; font-weight: normal; text-align: right"
        Me.TextBox21.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.DCount
        Me.TextBox21.SummaryGroup = "GroupNameHeader"
        Me.TextBox21.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox21.Tag = ""
        Me.TextBox21.Text = "=[ccount]"
        Me.TextBox21.Top = 0.342!
        Me.TextBox21.Width = 0.7916667!
        '
        'Label23
        '
        Me.Label23.Height = 0.2083333!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 7.913!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Total Children:"
        Me.Label23.Top = 0.342!
        Me.Label23.Width = 1.03125!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0.844!
        Me.Line4.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line4.LineWeight = 0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.617!
        Me.Line4.Width = 9.114201!
        Me.Line4.X1 = 0.844!
        Me.Line4.X2 = 9.9582!
        Me.Line4.Y1 = 0.617!
        Me.Line4.Y2 = 0.617!
        '
        'Label24
        '
        Me.Label24.DataField = "ProviderNameSort"
        Me.Label24.Height = 0.2083333!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 2.017!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Navy; font-family: Times New Roman; font-size: 11pt; font-style: italic; f" &
    "ont-weight: bold; text-align: right"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Total Families"
        Me.Label24.Top = 0.09200001!
        Me.Label24.Width = 5.78125!
        '
        'FamilyRecertificationReport
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyRecertification]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CriteriaHeader)
        Me.Sections.Add(Me.GroupNameHeader)
        Me.Sections.Add(Me.FamilyNameSortHeader)
        Me.Sections.Add(Me.CertStopDateSortHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.NoChildrenHeader)
        Me.Sections.Add(Me.ChildNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.ProgramNameHeader)
        Me.Sections.Add(Me.StartDateHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.StartDateFooter)
        Me.Sections.Add(Me.ProgramNameFooter)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.ChildNameFooter)
        Me.Sections.Add(Me.NoChildrenFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.CertStopDateSortFooter)
        Me.Sections.Add(Me.FamilyNameSortFooter)
        Me.Sections.Add(Me.GroupNameFooter)
        Me.Sections.Add(Me.CriteriaFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildrenCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCertStopStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCertStopStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShowSchedules, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDivision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFamilyTermShow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbChildTermShow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAgencyOwnedCenter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label259, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSortBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label263, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLanguage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShowChildren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShowSchedules, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chckRequireActiveSched, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAOC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoChildren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Spanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderNameSort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


End Class
