Partial Class DailyMealCountReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary> 
    ''' Required method for Designer support - do not modify 
    ''' the contents of this method with the code editor. 
    ''' </summary> 
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DailyMealCountReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line43 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line44 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line46 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line47 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line48 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line49 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line50 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line51 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line52 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line53 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line54 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line55 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line56 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line57 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line58 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line59 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtTot_L = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFri_S = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFri_L = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFri_B = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtThurs_S = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtThurs_L = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtWed_L = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTues_B = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMon_B = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMon_L = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMon_S = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTues_L = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTues_S = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtWed_B = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtWed_S = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtThurs_B = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTot_S = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTot_B = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line33 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line34 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line35 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line36 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line37 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line38 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line39 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line40 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text85 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTot_L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFri_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFri_L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFri_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThurs_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThurs_L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWed_L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTues_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMon_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMon_L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMon_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTues_L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTues_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWed_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWed_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThurs_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTot_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTot_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTot_L, Me.txtFri_S, Me.txtFri_L, Me.txtFri_B, Me.txtThurs_S, Me.txtThurs_L, Me.txtWed_L, Me.txtTues_B, Me.txtMon_B, Me.txtChildName, Me.txtMon_L, Me.txtMon_S, Me.txtTues_L, Me.txtTues_S, Me.txtWed_B, Me.txtWed_S, Me.txtThurs_B, Me.txtTot_S, Me.txtTot_B, Me.TextBox2, Me.txtHS, Me.Text85})
        Me.Detail.Height = 0.19!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.Label119, Me.ReportInfo2})
        Me.PageFooter.Height = 0.1757222!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo1.Height = 0.167!
        Me.ReportInfo1.Left = 6.351!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-family: Times New Roman; font-size: 8pt; font-style: italic; text-align: rig" &
    "ht"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 2.5!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.536!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: center"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.0!
        Me.Label119.Width = 0.7565833!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "{RunDateTime:MMMM d, yyyy}"
        Me.ReportInfo2.Height = 0.1667!
        Me.ReportInfo2.Left = 0.0!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 3.25!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.0!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label35, Me.Shape1, Me.Label32, Me.Label12, Me.Label33, Me.Line33, Me.Line34, Me.Line35, Me.Line36, Me.Line30, Me.Line31, Me.TextBox3, Me.Shape3, Me.Label36, Me.Label38, Me.Line32, Me.Line37, Me.Line38, Me.Line39, Me.Line40})
        Me.GroupFooter1.Height = 1.025805!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ClassroomIDHeader
        '
        Me.ClassroomIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label29, Me.Label30, Me.Shape2, Me.Label31, Me.Label11, Me.Label28, Me.Label27, Me.Label26, Me.Label23, Me.Label24, Me.Label25, Me.Label21, Me.Label18, Me.Label19, Me.Label13, Me.txtAgencyName, Me.Label9, Me.Label8, Me.Label7, Me.Label6, Me.Label5, Me.Line9, Me.Label10, Me.Line15, Me.Line18, Me.Line19, Me.Line20, Me.Line21, Me.Line22, Me.Line23, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label20, Me.Label22, Me.Line7, Me.Line11, Me.Line12, Me.Label2, Me.TextBox1, Me.LogoImage, Me.Line3, Me.Line4, Me.Line26, Me.Line27, Me.Line28, Me.Label1, Me.Line5, Me.Line10, Me.Line13, Me.Line6, Me.Line14, Me.Line16, Me.Line17, Me.Line8, Me.Label3, Me.Line1})
        Me.ClassroomIDHeader.DataField = "ClassroomID"
        Me.ClassroomIDHeader.Height = 1.323055!
        Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape4, Me.Label34, Me.Line43, Me.Line44, Me.Line45, Me.Line46, Me.Line47, Me.Line48, Me.Line49, Me.Line50, Me.Line51, Me.Line52, Me.Line53, Me.Line54, Me.Line55, Me.Line56, Me.Line57, Me.Line58, Me.Line59, Me.Line24, Me.Line2, Me.Line25, Me.Line29})
        Me.GroupFooter2.Height = 0.2!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "ProviderName"
        Me.txtAgencyName.Height = 0.3!
        Me.txtAgencyName.Left = 3.233!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; vertical-align" &
    ": middle"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "ProviderName"
        Me.txtAgencyName.Top = 0.341!
        Me.txtAgencyName.Width = 1.9!
        '
        'Label13
        '
        Me.Label13.Height = 0.169!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.244!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label13.Tag = ""
        Me.Label13.Text = "CHILD'S NAME:"
        Me.Label13.Top = 1.126!
        Me.Label13.Width = 2.643!
        '
        'Label9
        '
        Me.Label9.Height = 0.1889999!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 6.960001!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label9.Tag = ""
        Me.Label9.Text = "FRIDAY"
        Me.Label9.Top = 0.675!
        Me.Label9.Width = 0.8919996!
        '
        'Label8
        '
        Me.Label8.Height = 0.1889999!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.999!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label8.Tag = ""
        Me.Label8.Text = "THURSDAY"
        Me.Label8.Top = 0.675!
        Me.Label8.Width = 0.9610004!
        '
        'Label7
        '
        Me.Label7.Height = 0.1889999!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.09!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label7.Tag = ""
        Me.Label7.Text = "WEDNESDAY"
        Me.Label7.Top = 0.675!
        Me.Label7.Width = 0.909!
        '
        'Label6
        '
        Me.Label6.Height = 0.1889999!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.159!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = "TUESDAY"
        Me.Label6.Top = 0.675!
        Me.Label6.Width = 0.91!
        '
        'Label5
        '
        Me.Label5.Height = 0.1889999!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.25!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label5.Tag = ""
        Me.Label5.Text = "MONDAY"
        Me.Label5.Top = 0.675!
        Me.Label5.Width = 0.8900001!
        '
        'Line6
        '
        Me.Line6.Height = 0.672!
        Me.Line6.Left = 4.13979!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.647!
        Me.Line6.Width = 0.0002102852!
        Me.Line6.X1 = 4.14!
        Me.Line6.X2 = 4.13979!
        Me.Line6.Y1 = 0.647!
        Me.Line6.Y2 = 1.319!
        '
        'Line8
        '
        Me.Line8.Height = 0.672!
        Me.Line8.Left = 5.999!
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.647!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 5.999!
        Me.Line8.X2 = 5.999!
        Me.Line8.Y1 = 0.647!
        Me.Line8.Y2 = 1.319!
        '
        'Line9
        '
        Me.Line9.Height = 0.6829999!
        Me.Line9.Left = 6.960001!
        Me.Line9.LineWeight = 2.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.647!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 6.960001!
        Me.Line9.X2 = 6.960001!
        Me.Line9.Y1 = 0.647!
        Me.Line9.Y2 = 1.33!
        '
        'Label10
        '
        Me.Label10.Height = 0.1889999!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 7.852!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label10.Tag = ""
        Me.Label10.Text = "WEEKLY"
        Me.Label10.Top = 0.675!
        Me.Label10.Width = 0.5380004!
        '
        'Label11
        '
        Me.Label11.Height = 0.1889999!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 8.334001!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label11.Tag = ""
        Me.Label11.Text = "TOTAL"
        Me.Label11.Top = 0.675!
        Me.Label11.Width = 0.4980001!
        '
        'Line10
        '
        Me.Line10.Height = 0.224!
        Me.Line10.Left = 3.536!
        Me.Line10.LineWeight = 2.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 1.095!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 3.536!
        Me.Line10.X2 = 3.536!
        Me.Line10.Y1 = 1.095!
        Me.Line10.Y2 = 1.319!
        '
        'Line13
        '
        Me.Line13.Height = 0.224!
        Me.Line13.Left = 3.839!
        Me.Line13.LineWeight = 2.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 1.095!
        Me.Line13.Width = 0.0!
        Me.Line13.X1 = 3.839!
        Me.Line13.X2 = 3.839!
        Me.Line13.Y1 = 1.095!
        Me.Line13.Y2 = 1.319!
        '
        'Line14
        '
        Me.Line14.Height = 0.224!
        Me.Line14.Left = 4.462!
        Me.Line14.LineWeight = 2.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 1.095!
        Me.Line14.Width = 0.0!
        Me.Line14.X1 = 4.462!
        Me.Line14.X2 = 4.462!
        Me.Line14.Y1 = 1.095!
        Me.Line14.Y2 = 1.319!
        '
        'Line15
        '
        Me.Line15.Height = 0.224!
        Me.Line15.Left = 4.765!
        Me.Line15.LineWeight = 2.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 1.095!
        Me.Line15.Width = 0.0!
        Me.Line15.X1 = 4.765!
        Me.Line15.X2 = 4.765!
        Me.Line15.Y1 = 1.095!
        Me.Line15.Y2 = 1.319!
        '
        'Line17
        '
        Me.Line17.Height = 0.2249999!
        Me.Line17.Left = 5.696!
        Me.Line17.LineWeight = 2.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 1.094!
        Me.Line17.Width = 0.0!
        Me.Line17.X1 = 5.696!
        Me.Line17.X2 = 5.696!
        Me.Line17.Y1 = 1.094!
        Me.Line17.Y2 = 1.319!
        '
        'Line18
        '
        Me.Line18.Height = 0.224!
        Me.Line18.Left = 6.302001!
        Me.Line18.LineWeight = 2.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 1.095!
        Me.Line18.Width = 0.0!
        Me.Line18.X1 = 6.302001!
        Me.Line18.X2 = 6.302001!
        Me.Line18.Y1 = 1.095!
        Me.Line18.Y2 = 1.319!
        '
        'Line19
        '
        Me.Line19.Height = 0.226!
        Me.Line19.Left = 6.64!
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 1.093!
        Me.Line19.Width = 0.0!
        Me.Line19.X1 = 6.64!
        Me.Line19.X2 = 6.64!
        Me.Line19.Y1 = 1.093!
        Me.Line19.Y2 = 1.319!
        '
        'Line20
        '
        Me.Line20.Height = 0.2249999!
        Me.Line20.Left = 7.566!
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 1.094!
        Me.Line20.Width = 0.0!
        Me.Line20.X1 = 7.566!
        Me.Line20.X2 = 7.566!
        Me.Line20.Y1 = 1.094!
        Me.Line20.Y2 = 1.319!
        '
        'Line21
        '
        Me.Line21.Height = 0.224!
        Me.Line21.Left = 7.263!
        Me.Line21.LineWeight = 2.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 1.095!
        Me.Line21.Width = 0.0!
        Me.Line21.X1 = 7.263!
        Me.Line21.X2 = 7.263!
        Me.Line21.Y1 = 1.095!
        Me.Line21.Y2 = 1.319!
        '
        'Line22
        '
        Me.Line22.Height = 0.226!
        Me.Line22.Left = 8.514!
        Me.Line22.LineWeight = 2.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 1.093!
        Me.Line22.Width = 0.0!
        Me.Line22.X1 = 8.514!
        Me.Line22.X2 = 8.514!
        Me.Line22.Y1 = 1.093!
        Me.Line22.Y2 = 1.319!
        '
        'Line23
        '
        Me.Line23.Height = 0.2249999!
        Me.Line23.Left = 8.172!
        Me.Line23.LineWeight = 2.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 1.094!
        Me.Line23.Width = 0.0!
        Me.Line23.X1 = 8.172!
        Me.Line23.X2 = 8.172!
        Me.Line23.Y1 = 1.094!
        Me.Line23.Y2 = 1.319!
        '
        'Label14
        '
        Me.Label14.Height = 0.15!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.233!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label14.Tag = ""
        Me.Label14.Text = "B"
        Me.Label14.Top = 1.126!
        Me.Label14.Width = 0.303!
        '
        'Label15
        '
        Me.Label15.Height = 0.15!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.536!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label15.Tag = ""
        Me.Label15.Text = "LUN"
        Me.Label15.Top = 1.126!
        Me.Label15.Width = 0.303!
        '
        'Label16
        '
        Me.Label16.Height = 0.15!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.837!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label16.Tag = ""
        Me.Label16.Text = "PM"
        Me.Label16.Top = 1.126!
        Me.Label16.Width = 0.303!
        '
        'Label17
        '
        Me.Label17.Height = 0.15!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 4.159!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label17.Tag = ""
        Me.Label17.Text = "B"
        Me.Label17.Top = 1.126!
        Me.Label17.Width = 0.303!
        '
        'Label18
        '
        Me.Label18.Height = 0.15!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 4.462!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label18.Tag = ""
        Me.Label18.Text = "LUN"
        Me.Label18.Top = 1.126!
        Me.Label18.Width = 0.303!
        '
        'Label19
        '
        Me.Label19.Height = 0.15!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 4.766!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label19.Tag = ""
        Me.Label19.Text = "PM"
        Me.Label19.Top = 1.126!
        Me.Label19.Width = 0.303!
        '
        'Label20
        '
        Me.Label20.Height = 0.15!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 5.09!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label20.Tag = ""
        Me.Label20.Text = "B"
        Me.Label20.Top = 1.126!
        Me.Label20.Width = 0.303!
        '
        'Label21
        '
        Me.Label21.Height = 0.15!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 5.393!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label21.Tag = ""
        Me.Label21.Text = "LUN"
        Me.Label21.Top = 1.116!
        Me.Label21.Width = 0.303!
        '
        'Label22
        '
        Me.Label22.Height = 0.15!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 5.696!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label22.Tag = ""
        Me.Label22.Text = "PM"
        Me.Label22.Top = 1.126!
        Me.Label22.Width = 0.303!
        '
        'Label23
        '
        Me.Label23.Height = 0.15!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 5.999!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label23.Tag = ""
        Me.Label23.Text = "B"
        Me.Label23.Top = 1.126!
        Me.Label23.Width = 0.303!
        '
        'Label24
        '
        Me.Label24.Height = 0.15!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 6.337!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label24.Tag = ""
        Me.Label24.Text = "LUN"
        Me.Label24.Top = 1.126!
        Me.Label24.Width = 0.303!
        '
        'Label25
        '
        Me.Label25.Height = 0.15!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 6.657001!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label25.Tag = ""
        Me.Label25.Text = "PM"
        Me.Label25.Top = 1.126!
        Me.Label25.Width = 0.303!
        '
        'Label26
        '
        Me.Label26.Height = 0.15!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 6.960001!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label26.Tag = ""
        Me.Label26.Text = "B"
        Me.Label26.Top = 1.116!
        Me.Label26.Width = 0.303!
        '
        'Label27
        '
        Me.Label27.Height = 0.15!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 7.263!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label27.Tag = ""
        Me.Label27.Text = "LUN"
        Me.Label27.Top = 1.116!
        Me.Label27.Width = 0.303!
        '
        'Label28
        '
        Me.Label28.Height = 0.15!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 7.566!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label28.Tag = ""
        Me.Label28.Text = "PM"
        Me.Label28.Top = 1.116!
        Me.Label28.Width = 0.303!
        '
        'Label29
        '
        Me.Label29.Height = 0.15!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 7.869!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label29.Tag = ""
        Me.Label29.Text = "B"
        Me.Label29.Top = 1.126!
        Me.Label29.Width = 0.303!
        '
        'Label30
        '
        Me.Label30.Height = 0.15!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 8.193001!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label30.Tag = ""
        Me.Label30.Text = "LUN"
        Me.Label30.Top = 1.126!
        Me.Label30.Width = 0.303!
        '
        'Label31
        '
        Me.Label31.Height = 0.15!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 8.514!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label31.Tag = ""
        Me.Label31.Text = "PM"
        Me.Label31.Top = 1.126!
        Me.Label31.Width = 0.303!
        '
        'Line7
        '
        Me.Line7.Height = 0.672!
        Me.Line7.Left = 5.09!
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.647!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 5.09!
        Me.Line7.X2 = 5.09!
        Me.Line7.Y1 = 0.647!
        Me.Line7.Y2 = 1.319!
        '
        'Line11
        '
        Me.Line11.Height = 0.672!
        Me.Line11.Left = 7.869!
        Me.Line11.LineWeight = 2.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.647!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 7.869!
        Me.Line11.X2 = 7.869!
        Me.Line11.Y1 = 0.647!
        Me.Line11.Y2 = 1.319!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 3.233!
        Me.Line12.LineWeight = 2.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0.8850001!
        Me.Line12.Width = 5.618001!
        Me.Line12.X1 = 8.851001!
        Me.Line12.X2 = 3.233!
        Me.Line12.Y1 = 0.8850001!
        Me.Line12.Y2 = 0.8850001!
        '
        'Label2
        '
        Me.Label2.Height = 0.1889999!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.01200008!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "CLASSROOM:"
        Me.Label2.Top = 0.761!
        Me.Label2.Width = 0.8559999!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ClassName"
        Me.TextBox1.Height = 0.2299999!
        Me.TextBox1.Left = 0.868!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; vertical-align:" &
    " middle"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Classroom"
        Me.TextBox1.Top = 0.72!
        Me.TextBox1.Width = 1.812!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.573!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.01178992!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 1.164153E-10!
        Me.LogoImage.Width = 1.3!
        '
        'Line3
        '
        Me.Line3.Height = 0.53!
        Me.Line3.Left = 3.41179!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.001!
        Me.Line3.Width = 0.0002074242!
        Me.Line3.X1 = 3.41179!
        Me.Line3.X2 = 3.411997!
        Me.Line3.Y1 = 0.001!
        Me.Line3.Y2 = 0.531!
        '
        'Line4
        '
        Me.Line4.Height = 0.228!
        Me.Line4.Left = 0.244!
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 1.095!
        Me.Line4.Width = 0.0!
        Me.Line4.X1 = 0.244!
        Me.Line4.X2 = 0.244!
        Me.Line4.Y1 = 1.095!
        Me.Line4.Y2 = 1.323!
        '
        'Line5
        '
        Me.Line5.Height = 0.6720001!
        Me.Line5.Left = 3.233!
        Me.Line5.LineWeight = 2.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.647!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 3.233!
        Me.Line5.X2 = 3.233!
        Me.Line5.Y1 = 0.647!
        Me.Line5.Y2 = 1.319!
        '
        'Line26
        '
        Me.Line26.Height = 0.0!
        Me.Line26.Left = 3.233!
        Me.Line26.LineWeight = 2.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 0.647!
        Me.Line26.Width = 5.618001!
        Me.Line26.X1 = 3.233!
        Me.Line26.X2 = 8.851001!
        Me.Line26.Y1 = 0.647!
        Me.Line26.Y2 = 0.647!
        '
        'Line27
        '
        Me.Line27.Height = 0.6780001!
        Me.Line27.Left = 8.851001!
        Me.Line27.LineWeight = 2.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 0.641!
        Me.Line27.Width = 0.0!
        Me.Line27.X1 = 8.851001!
        Me.Line27.X2 = 8.851001!
        Me.Line27.Y1 = 0.641!
        Me.Line27.Y2 = 1.319!
        '
        'Line28
        '
        Me.Line28.Height = 0.0!
        Me.Line28.Left = 0.0!
        Me.Line28.LineWeight = 2.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 1.095!
        Me.Line28.Width = 8.851001!
        Me.Line28.X1 = 0.0!
        Me.Line28.X2 = 8.851001!
        Me.Line28.Y1 = 1.095!
        Me.Line28.Y2 = 1.095!
        '
        'Label1
        '
        Me.Label1.Height = 0.15!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 2.93!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label1.Tag = ""
        Me.Label1.Text = "HS"
        Me.Label1.Top = 1.126!
        Me.Label1.Width = 0.303!
        '
        'Line16
        '
        Me.Line16.Height = 0.226!
        Me.Line16.Left = 5.393!
        Me.Line16.LineWeight = 2.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 1.093!
        Me.Line16.Width = 0.0!
        Me.Line16.X1 = 5.393!
        Me.Line16.X2 = 5.393!
        Me.Line16.Y1 = 1.093!
        Me.Line16.Y2 = 1.319!
        '
        'Label3
        '
        Me.Label3.Height = 0.251!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.293!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 14.25pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "DAILY MEAL COUNT - "
        Me.Label3.Top = 0.0009999871!
        Me.Label3.Width = 4.097!
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.244!
        Me.Shape2.Left = 3.232!
        Me.Shape2.LineWeight = 0.0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 0.641!
        Me.Shape2.Width = 5.619!
        '
        'Line1
        '
        Me.Line1.Height = 0.2279999!
        Me.Line1.Left = 2.887!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.091!
        Me.Line1.Width = 0.0!
        Me.Line1.X1 = 2.887!
        Me.Line1.X2 = 2.887!
        Me.Line1.Y1 = 1.091!
        Me.Line1.Y2 = 1.319!
        '
        'Label34
        '
        Me.Label34.Height = 0.1889999!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.01199996!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: right; ddo-char-s" &
    "et: 0"
        Me.Label34.Tag = ""
        Me.Label34.Text = "TOTAL DAILY MEALS:"
        Me.Label34.Top = 0.0!
        Me.Label34.Width = 2.875!
        '
        'Shape4
        '
        Me.Shape4.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Shape4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Height = 0.2!
        Me.Shape4.Left = 0.0!
        Me.Shape4.LineWeight = 0.0!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Tag = ""
        Me.Shape4.Top = 0.0!
        Me.Shape4.Width = 8.851001!
        '
        'Line43
        '
        Me.Line43.Height = 0.2!
        Me.Line43.Left = 8.172!
        Me.Line43.LineWeight = 1.0!
        Me.Line43.Name = "Line43"
        Me.Line43.Top = 0.0!
        Me.Line43.Width = 0.0!
        Me.Line43.X1 = 8.172!
        Me.Line43.X2 = 8.172!
        Me.Line43.Y1 = 0.0!
        Me.Line43.Y2 = 0.2!
        '
        'Line44
        '
        Me.Line44.Height = 0.2!
        Me.Line44.Left = 3.233!
        Me.Line44.LineWeight = 1.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Top = 0.0!
        Me.Line44.Width = 0.0!
        Me.Line44.X1 = 3.233!
        Me.Line44.X2 = 3.233!
        Me.Line44.Y1 = 0.0!
        Me.Line44.Y2 = 0.2!
        '
        'Line45
        '
        Me.Line45.Height = 0.2!
        Me.Line45.Left = 3.536!
        Me.Line45.LineWeight = 1.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Top = 0.0!
        Me.Line45.Width = 0.0!
        Me.Line45.X1 = 3.536!
        Me.Line45.X2 = 3.536!
        Me.Line45.Y1 = 0.0!
        Me.Line45.Y2 = 0.2!
        '
        'Line46
        '
        Me.Line46.Height = 0.2!
        Me.Line46.Left = 3.837!
        Me.Line46.LineWeight = 1.0!
        Me.Line46.Name = "Line46"
        Me.Line46.Top = 0.0!
        Me.Line46.Width = 0.0!
        Me.Line46.X1 = 3.837!
        Me.Line46.X2 = 3.837!
        Me.Line46.Y1 = 0.0!
        Me.Line46.Y2 = 0.2!
        '
        'Line47
        '
        Me.Line47.Height = 0.2!
        Me.Line47.Left = 4.14!
        Me.Line47.LineWeight = 1.0!
        Me.Line47.Name = "Line47"
        Me.Line47.Top = 0.0!
        Me.Line47.Width = 0.0!
        Me.Line47.X1 = 4.14!
        Me.Line47.X2 = 4.14!
        Me.Line47.Y1 = 0.0!
        Me.Line47.Y2 = 0.2!
        '
        'Line48
        '
        Me.Line48.Height = 0.2!
        Me.Line48.Left = 4.462!
        Me.Line48.LineWeight = 1.0!
        Me.Line48.Name = "Line48"
        Me.Line48.Top = 0.0!
        Me.Line48.Width = 0.0!
        Me.Line48.X1 = 4.462!
        Me.Line48.X2 = 4.462!
        Me.Line48.Y1 = 0.0!
        Me.Line48.Y2 = 0.2!
        '
        'Line49
        '
        Me.Line49.Height = 0.2!
        Me.Line49.Left = 4.765!
        Me.Line49.LineWeight = 1.0!
        Me.Line49.Name = "Line49"
        Me.Line49.Top = 0.0!
        Me.Line49.Width = 0.0!
        Me.Line49.X1 = 4.765!
        Me.Line49.X2 = 4.765!
        Me.Line49.Y1 = 0.0!
        Me.Line49.Y2 = 0.2!
        '
        'Line50
        '
        Me.Line50.Height = 0.2!
        Me.Line50.Left = 5.09!
        Me.Line50.LineWeight = 1.0!
        Me.Line50.Name = "Line50"
        Me.Line50.Top = 0.0!
        Me.Line50.Width = 0.0!
        Me.Line50.X1 = 5.09!
        Me.Line50.X2 = 5.09!
        Me.Line50.Y1 = 0.0!
        Me.Line50.Y2 = 0.2!
        '
        'Line51
        '
        Me.Line51.Height = 0.2!
        Me.Line51.Left = 5.393!
        Me.Line51.LineWeight = 1.0!
        Me.Line51.Name = "Line51"
        Me.Line51.Top = 0.0!
        Me.Line51.Width = 0.0!
        Me.Line51.X1 = 5.393!
        Me.Line51.X2 = 5.393!
        Me.Line51.Y1 = 0.0!
        Me.Line51.Y2 = 0.2!
        '
        'Line52
        '
        Me.Line52.Height = 0.2!
        Me.Line52.Left = 5.696!
        Me.Line52.LineWeight = 1.0!
        Me.Line52.Name = "Line52"
        Me.Line52.Top = 0.0!
        Me.Line52.Width = 0.0!
        Me.Line52.X1 = 5.696!
        Me.Line52.X2 = 5.696!
        Me.Line52.Y1 = 0.0!
        Me.Line52.Y2 = 0.2!
        '
        'Line53
        '
        Me.Line53.Height = 0.2!
        Me.Line53.Left = 5.999!
        Me.Line53.LineWeight = 1.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Top = 0.0!
        Me.Line53.Width = 0.0!
        Me.Line53.X1 = 5.999!
        Me.Line53.X2 = 5.999!
        Me.Line53.Y1 = 0.0!
        Me.Line53.Y2 = 0.2!
        '
        'Line54
        '
        Me.Line54.Height = 0.2!
        Me.Line54.Left = 6.302001!
        Me.Line54.LineWeight = 1.0!
        Me.Line54.Name = "Line54"
        Me.Line54.Top = 0.0!
        Me.Line54.Width = 0.0!
        Me.Line54.X1 = 6.302001!
        Me.Line54.X2 = 6.302001!
        Me.Line54.Y1 = 0.0!
        Me.Line54.Y2 = 0.2!
        '
        'Line55
        '
        Me.Line55.Height = 0.2!
        Me.Line55.Left = 6.64!
        Me.Line55.LineWeight = 1.0!
        Me.Line55.Name = "Line55"
        Me.Line55.Top = 0.0!
        Me.Line55.Width = 0.0!
        Me.Line55.X1 = 6.64!
        Me.Line55.X2 = 6.64!
        Me.Line55.Y1 = 0.0!
        Me.Line55.Y2 = 0.2!
        '
        'Line56
        '
        Me.Line56.Height = 0.2!
        Me.Line56.Left = 6.960001!
        Me.Line56.LineWeight = 1.0!
        Me.Line56.Name = "Line56"
        Me.Line56.Top = 0.0!
        Me.Line56.Width = 0.0!
        Me.Line56.X1 = 6.960001!
        Me.Line56.X2 = 6.960001!
        Me.Line56.Y1 = 0.0!
        Me.Line56.Y2 = 0.2!
        '
        'Line57
        '
        Me.Line57.Height = 0.2!
        Me.Line57.Left = 7.263!
        Me.Line57.LineWeight = 1.0!
        Me.Line57.Name = "Line57"
        Me.Line57.Top = 0.0!
        Me.Line57.Width = 0.0!
        Me.Line57.X1 = 7.263!
        Me.Line57.X2 = 7.263!
        Me.Line57.Y1 = 0.0!
        Me.Line57.Y2 = 0.2!
        '
        'Line58
        '
        Me.Line58.Height = 0.2!
        Me.Line58.Left = 7.566!
        Me.Line58.LineWeight = 1.0!
        Me.Line58.Name = "Line58"
        Me.Line58.Top = 0.0!
        Me.Line58.Width = 0.0!
        Me.Line58.X1 = 7.566!
        Me.Line58.X2 = 7.566!
        Me.Line58.Y1 = 0.0!
        Me.Line58.Y2 = 0.2!
        '
        'Line59
        '
        Me.Line59.Height = 0.2!
        Me.Line59.Left = 7.869!
        Me.Line59.LineWeight = 1.0!
        Me.Line59.Name = "Line59"
        Me.Line59.Top = 0.0!
        Me.Line59.Width = 0.0!
        Me.Line59.X1 = 7.869!
        Me.Line59.X2 = 7.869!
        Me.Line59.Y1 = 0.0!
        Me.Line59.Y2 = 0.2!
        '
        'Line24
        '
        Me.Line24.Height = 0.2!
        Me.Line24.Left = 2.887!
        Me.Line24.LineWeight = 1.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 0.0!
        Me.Line24.Width = 0.0!
        Me.Line24.X1 = 2.887!
        Me.Line24.X2 = 2.887!
        Me.Line24.Y1 = 0.0!
        Me.Line24.Y2 = 0.2!
        '
        'Line2
        '
        Me.Line2.Height = 0.2!
        Me.Line2.Left = 8.514!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 8.514!
        Me.Line2.X2 = 8.514!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.2!
        '
        'Line25
        '
        Me.Line25.Height = 0.2!
        Me.Line25.Left = 8.851001!
        Me.Line25.LineWeight = 1.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 0.0!
        Me.Line25.Width = 0.0!
        Me.Line25.X1 = 8.851001!
        Me.Line25.X2 = 8.851001!
        Me.Line25.Y1 = 0.0!
        Me.Line25.Y2 = 0.2!
        '
        'Line29
        '
        Me.Line29.Height = 0.0!
        Me.Line29.Left = 0.0!
        Me.Line29.LineWeight = 2.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 0.0!
        Me.Line29.Width = 8.851!
        Me.Line29.X1 = 0.0!
        Me.Line29.X2 = 8.851!
        Me.Line29.Y1 = 0.0!
        Me.Line29.Y2 = 0.0!
        '
        'txtTot_L
        '
        Me.txtTot_L.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_L.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_L.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_L.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_L.DistinctField = ""
        Me.txtTot_L.Height = 0.189!
        Me.txtTot_L.Left = 8.172!
        Me.txtTot_L.Name = "txtTot_L"
        Me.txtTot_L.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtTot_L.SummaryGroup = ""
        Me.txtTot_L.Tag = ""
        Me.txtTot_L.Top = 0.001!
        Me.txtTot_L.Width = 0.3239999!
        '
        'txtFri_S
        '
        Me.txtFri_S.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_S.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_S.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_S.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_S.DistinctField = ""
        Me.txtFri_S.Height = 0.189!
        Me.txtFri_S.Left = 7.566!
        Me.txtFri_S.Name = "txtFri_S"
        Me.txtFri_S.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtFri_S.SummaryGroup = ""
        Me.txtFri_S.Tag = ""
        Me.txtFri_S.Text = Nothing
        Me.txtFri_S.Top = 0.001!
        Me.txtFri_S.Width = 0.303!
        '
        'txtFri_L
        '
        Me.txtFri_L.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_L.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_L.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_L.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_L.DistinctField = ""
        Me.txtFri_L.Height = 0.189!
        Me.txtFri_L.Left = 7.263!
        Me.txtFri_L.Name = "txtFri_L"
        Me.txtFri_L.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtFri_L.SummaryGroup = ""
        Me.txtFri_L.Tag = ""
        Me.txtFri_L.Text = Nothing
        Me.txtFri_L.Top = 0.001!
        Me.txtFri_L.Width = 0.303!
        '
        'txtFri_B
        '
        Me.txtFri_B.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_B.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_B.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_B.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_B.DistinctField = ""
        Me.txtFri_B.Height = 0.189!
        Me.txtFri_B.Left = 6.960001!
        Me.txtFri_B.Name = "txtFri_B"
        Me.txtFri_B.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtFri_B.SummaryGroup = ""
        Me.txtFri_B.Tag = ""
        Me.txtFri_B.Top = 0.001!
        Me.txtFri_B.Width = 0.303!
        '
        'txtThurs_S
        '
        Me.txtThurs_S.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_S.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_S.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_S.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_S.DistinctField = ""
        Me.txtThurs_S.Height = 0.189!
        Me.txtThurs_S.Left = 6.64!
        Me.txtThurs_S.Name = "txtThurs_S"
        Me.txtThurs_S.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtThurs_S.SummaryGroup = ""
        Me.txtThurs_S.Tag = ""
        Me.txtThurs_S.Text = Nothing
        Me.txtThurs_S.Top = 0.001!
        Me.txtThurs_S.Width = 0.3200002!
        '
        'txtThurs_L
        '
        Me.txtThurs_L.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_L.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_L.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_L.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_L.DistinctField = ""
        Me.txtThurs_L.Height = 0.189!
        Me.txtThurs_L.Left = 6.302001!
        Me.txtThurs_L.Name = "txtThurs_L"
        Me.txtThurs_L.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtThurs_L.SummaryGroup = ""
        Me.txtThurs_L.Tag = ""
        Me.txtThurs_L.Top = 0.0!
        Me.txtThurs_L.Width = 0.3379999!
        '
        'txtWed_L
        '
        Me.txtWed_L.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_L.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_L.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_L.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_L.DistinctField = ""
        Me.txtWed_L.Height = 0.189!
        Me.txtWed_L.Left = 5.393!
        Me.txtWed_L.Name = "txtWed_L"
        Me.txtWed_L.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtWed_L.SummaryGroup = ""
        Me.txtWed_L.Tag = ""
        Me.txtWed_L.Text = Nothing
        Me.txtWed_L.Top = 0.0!
        Me.txtWed_L.Width = 0.303!
        '
        'txtTues_B
        '
        Me.txtTues_B.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_B.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_B.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_B.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_B.DistinctField = ""
        Me.txtTues_B.Height = 0.189!
        Me.txtTues_B.Left = 4.142!
        Me.txtTues_B.Name = "txtTues_B"
        Me.txtTues_B.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtTues_B.SummaryGroup = ""
        Me.txtTues_B.Tag = ""
        Me.txtTues_B.Text = Nothing
        Me.txtTues_B.Top = 0.001!
        Me.txtTues_B.Width = 0.3200002!
        '
        'txtMon_B
        '
        Me.txtMon_B.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_B.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_B.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_B.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_B.DistinctField = ""
        Me.txtMon_B.Height = 0.189!
        Me.txtMon_B.Left = 3.232!
        Me.txtMon_B.Name = "txtMon_B"
        Me.txtMon_B.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtMon_B.SummaryGroup = ""
        Me.txtMon_B.Tag = ""
        Me.txtMon_B.Text = Nothing
        Me.txtMon_B.Top = 0.001!
        Me.txtMon_B.Width = 0.303!
        '
        'txtChildName
        '
        Me.txtChildName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.189!
        Me.txtChildName.Left = 0.244!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.001!
        Me.txtChildName.Width = 2.643!
        '
        'txtMon_L
        '
        Me.txtMon_L.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_L.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_L.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_L.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_L.DistinctField = ""
        Me.txtMon_L.Height = 0.189!
        Me.txtMon_L.Left = 3.534!
        Me.txtMon_L.Name = "txtMon_L"
        Me.txtMon_L.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtMon_L.SummaryGroup = ""
        Me.txtMon_L.Tag = ""
        Me.txtMon_L.Text = Nothing
        Me.txtMon_L.Top = 0.001!
        Me.txtMon_L.Width = 0.303!
        '
        'txtMon_S
        '
        Me.txtMon_S.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_S.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_S.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_S.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_S.DistinctField = ""
        Me.txtMon_S.Height = 0.189!
        Me.txtMon_S.Left = 3.839!
        Me.txtMon_S.Name = "txtMon_S"
        Me.txtMon_S.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtMon_S.SummaryGroup = ""
        Me.txtMon_S.Tag = ""
        Me.txtMon_S.Text = Nothing
        Me.txtMon_S.Top = 0.001!
        Me.txtMon_S.Width = 0.303!
        '
        'txtTues_L
        '
        Me.txtTues_L.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_L.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_L.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_L.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_L.DistinctField = ""
        Me.txtTues_L.Height = 0.189!
        Me.txtTues_L.Left = 4.462!
        Me.txtTues_L.Name = "txtTues_L"
        Me.txtTues_L.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtTues_L.SummaryGroup = ""
        Me.txtTues_L.Tag = ""
        Me.txtTues_L.Text = Nothing
        Me.txtTues_L.Top = 0.001!
        Me.txtTues_L.Width = 0.3039999!
        '
        'txtTues_S
        '
        Me.txtTues_S.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_S.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_S.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_S.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_S.DistinctField = ""
        Me.txtTues_S.Height = 0.189!
        Me.txtTues_S.Left = 4.765!
        Me.txtTues_S.Name = "txtTues_S"
        Me.txtTues_S.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtTues_S.SummaryGroup = ""
        Me.txtTues_S.Tag = ""
        Me.txtTues_S.Text = Nothing
        Me.txtTues_S.Top = 0.0!
        Me.txtTues_S.Width = 0.3249998!
        '
        'txtWed_B
        '
        Me.txtWed_B.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_B.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_B.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_B.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_B.DistinctField = ""
        Me.txtWed_B.Height = 0.189!
        Me.txtWed_B.Left = 5.09!
        Me.txtWed_B.Name = "txtWed_B"
        Me.txtWed_B.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtWed_B.SummaryGroup = ""
        Me.txtWed_B.Tag = ""
        Me.txtWed_B.Text = Nothing
        Me.txtWed_B.Top = 0.001!
        Me.txtWed_B.Width = 0.303!
        '
        'txtWed_S
        '
        Me.txtWed_S.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_S.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_S.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_S.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_S.DistinctField = ""
        Me.txtWed_S.Height = 0.189!
        Me.txtWed_S.Left = 5.696!
        Me.txtWed_S.Name = "txtWed_S"
        Me.txtWed_S.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtWed_S.SummaryGroup = ""
        Me.txtWed_S.Tag = ""
        Me.txtWed_S.Text = Nothing
        Me.txtWed_S.Top = 0.001!
        Me.txtWed_S.Width = 0.303!
        '
        'txtThurs_B
        '
        Me.txtThurs_B.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_B.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_B.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_B.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_B.DistinctField = ""
        Me.txtThurs_B.Height = 0.189!
        Me.txtThurs_B.Left = 5.999!
        Me.txtThurs_B.Name = "txtThurs_B"
        Me.txtThurs_B.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtThurs_B.SummaryGroup = ""
        Me.txtThurs_B.Tag = ""
        Me.txtThurs_B.Text = Nothing
        Me.txtThurs_B.Top = 0.001!
        Me.txtThurs_B.Width = 0.303!
        '
        'txtTot_S
        '
        Me.txtTot_S.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_S.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_S.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_S.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_S.DistinctField = ""
        Me.txtTot_S.Height = 0.189!
        Me.txtTot_S.Left = 8.496!
        Me.txtTot_S.Name = "txtTot_S"
        Me.txtTot_S.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtTot_S.SummaryGroup = ""
        Me.txtTot_S.Tag = ""
        Me.txtTot_S.Text = Nothing
        Me.txtTot_S.Top = 0.001!
        Me.txtTot_S.Width = 0.355!
        '
        'txtTot_B
        '
        Me.txtTot_B.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_B.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_B.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_B.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_B.DistinctField = ""
        Me.txtTot_B.Height = 0.189!
        Me.txtTot_B.Left = 7.869!
        Me.txtTot_B.Name = "txtTot_B"
        Me.txtTot_B.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtTot_B.SummaryGroup = ""
        Me.txtTot_B.Tag = ""
        Me.txtTot_B.Text = Nothing
        Me.txtTot_B.Top = 0.0!
        Me.txtTot_B.Width = 0.302999!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.DistinctField = ""
        Me.TextBox2.Height = 0.189!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.TextBox2.SummaryGroup = ""
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 0.001!
        Me.TextBox2.Width = 0.244!
        '
        'txtHS
        '
        Me.txtHS.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHS.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHS.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHS.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHS.DistinctField = ""
        Me.txtHS.Height = 0.189!
        Me.txtHS.Left = 2.887!
        Me.txtHS.Name = "txtHS"
        Me.txtHS.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.txtHS.SummaryGroup = ""
        Me.txtHS.Tag = ""
        Me.txtHS.Top = 0.0!
        Me.txtHS.Width = 0.3450001!
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.244!
        Me.Shape1.Left = 4.727!
        Me.Shape1.LineWeight = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.07299997!
        Me.Shape1.Width = 2.820001!
        '
        'Label12
        '
        Me.Label12.Height = 0.1889999!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 6.586!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label12.Tag = ""
        Me.Label12.Text = "PM Snack (PM)"
        Me.Label12.Top = 0.107!
        Me.Label12.Width = 0.9610007!
        '
        'Label32
        '
        Me.Label32.Height = 0.1889999!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 5.677001!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Lunch (LUN)"
        Me.Label32.Top = 0.107!
        Me.Label32.Width = 0.9089999!
        '
        'Label33
        '
        Me.Label33.Height = 0.1889999!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 4.746!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Breakfast (B)"
        Me.Label33.Top = 0.107!
        Me.Label33.Width = 0.91!
        '
        'Label35
        '
        Me.Label35.Height = 0.391!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 3.837!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 8.25pt; font-style: italic; font-weight: bold; text-alig" &
    "n: center"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Weekly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Totals"
        Me.Label35.Top = 0.07300001!
        Me.Label35.Width = 0.8899999!
        '
        'Line33
        '
        Me.Line33.Height = 0.0!
        Me.Line33.Left = 4.727!
        Me.Line33.LineWeight = 2.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Top = 0.464!
        Me.Line33.Width = 2.839!
        Me.Line33.X1 = 7.566!
        Me.Line33.X2 = 4.727!
        Me.Line33.Y1 = 0.464!
        Me.Line33.Y2 = 0.464!
        '
        'Line34
        '
        Me.Line34.Height = 0.028!
        Me.Line34.Left = 3.819!
        Me.Line34.LineWeight = 2.0!
        Me.Line34.Name = "Line34"
        Me.Line34.Top = 0.07899997!
        Me.Line34.Width = 0.0!
        Me.Line34.X1 = 3.819!
        Me.Line34.X2 = 3.819!
        Me.Line34.Y1 = 0.07899997!
        Me.Line34.Y2 = 0.107!
        '
        'Line35
        '
        Me.Line35.Height = 0.391!
        Me.Line35.Left = 5.6!
        Me.Line35.LineWeight = 2.0!
        Me.Line35.Name = "Line35"
        Me.Line35.Top = 0.07300001!
        Me.Line35.Width = 0.0!
        Me.Line35.X1 = 5.6!
        Me.Line35.X2 = 5.6!
        Me.Line35.Y1 = 0.07300001!
        Me.Line35.Y2 = 0.464!
        '
        'Line36
        '
        Me.Line36.Height = 0.391!
        Me.Line36.Left = 4.727!
        Me.Line36.LineWeight = 2.0!
        Me.Line36.Name = "Line36"
        Me.Line36.Top = 0.07299997!
        Me.Line36.Width = 0.0!
        Me.Line36.X1 = 4.727!
        Me.Line36.X2 = 4.727!
        Me.Line36.Y1 = 0.07299997!
        Me.Line36.Y2 = 0.464!
        '
        'Line30
        '
        Me.Line30.Height = 0.391!
        Me.Line30.Left = 6.586!
        Me.Line30.LineWeight = 2.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Top = 0.079!
        Me.Line30.Width = 0.0!
        Me.Line30.X1 = 6.586!
        Me.Line30.X2 = 6.586!
        Me.Line30.Y1 = 0.079!
        Me.Line30.Y2 = 0.47!
        '
        'Line31
        '
        Me.Line31.Height = 0.391!
        Me.Line31.Left = 7.547!
        Me.Line31.LineWeight = 2.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Top = 0.07300001!
        Me.Line31.Width = 0.0!
        Me.Line31.X1 = 7.547!
        Me.Line31.X2 = 7.547!
        Me.Line31.Y1 = 0.07300001!
        Me.Line31.Y2 = 0.464!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.DistinctField = ""
        Me.TextBox3.Height = 0.397!
        Me.TextBox3.Left = 3.836!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.TextBox3.SummaryGroup = ""
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 0.07300001!
        Me.TextBox3.Width = 0.891!
        '
        'Shape3
        '
        Me.Shape3.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Shape3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Height = 0.244!
        Me.Shape3.Left = 4.707999!
        Me.Shape3.LineWeight = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Tag = ""
        Me.Shape3.Top = 0.575!
        Me.Shape3.Width = 1.875!
        '
        'Label36
        '
        Me.Label36.Height = 0.1889999!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 5.6!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.Label36.Tag = ""
        Me.Label36.Text = "Non-Headstart (HS) Tot."
        Me.Label36.Top = 0.609!
        Me.Label36.Width = 0.9829993!
        '
        'Label38
        '
        Me.Label38.Height = 0.1889999!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 4.727!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label38.Tag = ""
        Me.Label38.Text = "Headstart (HS) Tot."
        Me.Label38.Top = 0.609!
        Me.Label38.Width = 0.8230001!
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 4.707999!
        Me.Line32.LineWeight = 2.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Top = 0.966!
        Me.Line32.Width = 1.875!
        Me.Line32.X1 = 6.583!
        Me.Line32.X2 = 4.707999!
        Me.Line32.Y1 = 0.966!
        Me.Line32.Y2 = 0.966!
        '
        'Line37
        '
        Me.Line37.Height = 0.02800006!
        Me.Line37.Left = 3.216!
        Me.Line37.LineWeight = 2.0!
        Me.Line37.Name = "Line37"
        Me.Line37.Top = 0.581!
        Me.Line37.Width = 0.0!
        Me.Line37.X1 = 3.216!
        Me.Line37.X2 = 3.216!
        Me.Line37.Y1 = 0.581!
        Me.Line37.Y2 = 0.609!
        '
        'Line38
        '
        Me.Line38.Height = 0.391!
        Me.Line38.Left = 5.580999!
        Me.Line38.LineWeight = 2.0!
        Me.Line38.Name = "Line38"
        Me.Line38.Top = 0.575!
        Me.Line38.Width = 0.0!
        Me.Line38.X1 = 5.580999!
        Me.Line38.X2 = 5.580999!
        Me.Line38.Y1 = 0.575!
        Me.Line38.Y2 = 0.966!
        '
        'Line39
        '
        Me.Line39.Height = 0.391!
        Me.Line39.Left = 4.707999!
        Me.Line39.LineWeight = 2.0!
        Me.Line39.Name = "Line39"
        Me.Line39.Top = 0.575!
        Me.Line39.Width = 0.0!
        Me.Line39.X1 = 4.707999!
        Me.Line39.X2 = 4.707999!
        Me.Line39.Y1 = 0.575!
        Me.Line39.Y2 = 0.966!
        '
        'Line40
        '
        Me.Line40.Height = 0.3909999!
        Me.Line40.Left = 6.583!
        Me.Line40.LineWeight = 2.0!
        Me.Line40.Name = "Line40"
        Me.Line40.Top = 0.581!
        Me.Line40.Width = 0.0!
        Me.Line40.X1 = 6.583!
        Me.Line40.X2 = 6.583!
        Me.Line40.Y1 = 0.581!
        Me.Line40.Y2 = 0.9719999!
        '
        'Text85
        '
        Me.Text85.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text85.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text85.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text85.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text85.DataField = "ReferralCount"
        Me.Text85.Height = 0.1666667!
        Me.Text85.Left = 0.0!
        Me.Text85.Name = "Text85"
        Me.Text85.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center"
        Me.Text85.SummaryGroup = "ClassroomIDHeader"
        Me.Text85.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Text85.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Text85.Tag = ""
        Me.Text85.Text = "=1"
        Me.Text85.Top = 0.001!
        Me.Text85.Width = 0.244!
        '
        'DailyMealCountReport
        '
        Me.MasterReport = False
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.856668!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTot_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFri_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFri_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFri_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtThurs_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtThurs_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWed_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTues_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMon_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMon_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMon_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTues_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTues_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWed_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWed_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtThurs_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTot_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTot_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1, ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119, Label13, Label9, Label8, Label7, Label6, Label5, Label10, Label11, Label14, Label15, Label16, Label17, Label18, Label19, Label20, Label21, Label22, Label23, Label24, Label25, Label26, Label27, Label28, Label29, Label30, Label31, Label2, Label1, Label3, Label34, Label12, Label32, Label33, Label35, Label36, Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProviderIDHeader, ClassroomIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1, GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtAgencyName, TextBox1, txtTot_L, txtFri_S, txtFri_L, txtFri_B, txtThurs_S, txtThurs_L, txtWed_L, txtTues_B, txtMon_B, txtChildName, txtMon_L, txtMon_S, txtTues_L, txtTues_S, txtWed_B, txtWed_S, txtThurs_B, txtTot_S, txtTot_B, TextBox2, txtHS, TextBox3, Text85 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line6, Line8, Line9, Line10, Line13, Line14, Line15, Line17, Line18, Line19, Line20, Line21, Line22, Line23, Line7, Line11, Line12, Line3, Line4, Line5, Line26, Line27, Line28, Line16, Line1, Line43, Line44, Line45, Line46, Line47, Line48, Line49, Line50, Line51, Line52, Line53, Line54, Line55, Line56, Line57, Line58, Line59, Line24, Line2, Line25, Line29, Line33, Line34, Line35, Line36, Line30, Line31, Line32, Line37, Line38, Line39, Line40 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Shape2, Shape4, Shape1, Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
End Class
