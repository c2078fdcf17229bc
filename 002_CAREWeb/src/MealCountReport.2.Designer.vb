Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Controls
Partial Public Class MealCountReport
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MealCountReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtTot_L = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFri_S = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFri_L = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFri_B = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtThurs_S = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtThurs_L = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtWed_L = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTues_B = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMon_B = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ProviderNameGroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.WeekStartHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box56 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
        Me.Line62 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.WeekStartFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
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
        Me.Line60 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line61 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ClassroomIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ClassroomIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTot_L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFri_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFri_L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFri_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThurs_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThurs_L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWed_L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTues_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMon_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label0})
        Me.PageHeader.Height = 0.4163333!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.1873333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.195!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label1.Tag = ""
        Me.Label1.Text = "MEAL COUNT FORM"
        Me.Label1.Top = 0.229!
        Me.Label1.Width = 3.805001!
        '
        'Label0
        '
        Me.Label0.Height = 0.229!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 3.185!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: center"
        Me.Label0.Tag = ""
        Me.Label0.Text = "CHILD CARE FOOD PROGRAM"
        Me.Label0.Top = 0!
        Me.Label0.Width = 3.805001!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTot_L, Me.txtFri_S, Me.txtFri_L, Me.txtFri_B, Me.txtThurs_S, Me.txtThurs_L, Me.txtWed_L, Me.txtTues_B, Me.txtMon_B, Me.txtChildStatus, Me.txtChildID, Me.txtChildName, Me.txtMon_L, Me.txtMon_S, Me.txtTues_L, Me.txtTues_S, Me.txtWed_B, Me.txtWed_S, Me.txtThurs_B, Me.txtTot_S, Me.txtTot_B})
        Me.Detail.Height = 0.19!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtTot_L
        '
        Me.txtTot_L.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_L.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_L.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_L.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_L.DataField = ""
        Me.txtTot_L.DistinctField = ""
        Me.txtTot_L.Height = 0.189!
        Me.txtTot_L.Left = 9.025001!
        Me.txtTot_L.Name = "txtTot_L"
        Me.txtTot_L.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-ali" &
    "gn: center; ddo-char-set: 1"
        Me.txtTot_L.SummaryGroup = ""
        Me.txtTot_L.Tag = ""
        Me.txtTot_L.Text = Nothing
        Me.txtTot_L.Top = 0.001!
        Me.txtTot_L.Width = 0.735!
        '
        'txtFri_S
        '
        Me.txtFri_S.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_S.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_S.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_S.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_S.DataField = ""
        Me.txtFri_S.DistinctField = ""
        Me.txtFri_S.Height = 0.189!
        Me.txtFri_S.Left = 7.965!
        Me.txtFri_S.Name = "txtFri_S"
        Me.txtFri_S.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-ali" &
    "gn: center; ddo-char-set: 1"
        Me.txtFri_S.SummaryGroup = ""
        Me.txtFri_S.Tag = ""
        Me.txtFri_S.Text = Nothing
        Me.txtFri_S.Top = 0.001!
        Me.txtFri_S.Width = 0.325!
        '
        'txtFri_L
        '
        Me.txtFri_L.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_L.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_L.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_L.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_L.DataField = ""
        Me.txtFri_L.DistinctField = ""
        Me.txtFri_L.Height = 0.189!
        Me.txtFri_L.Left = 7.64!
        Me.txtFri_L.Name = "txtFri_L"
        Me.txtFri_L.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-ali" &
    "gn: center; ddo-char-set: 1"
        Me.txtFri_L.SummaryGroup = ""
        Me.txtFri_L.Tag = ""
        Me.txtFri_L.Text = Nothing
        Me.txtFri_L.Top = 0.001!
        Me.txtFri_L.Width = 0.325!
        '
        'txtFri_B
        '
        Me.txtFri_B.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_B.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_B.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_B.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri_B.DataField = ""
        Me.txtFri_B.DistinctField = ""
        Me.txtFri_B.Height = 0.189!
        Me.txtFri_B.Left = 7.315001!
        Me.txtFri_B.Name = "txtFri_B"
        Me.txtFri_B.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-ali" &
    "gn: center; ddo-char-set: 1"
        Me.txtFri_B.SummaryGroup = ""
        Me.txtFri_B.Tag = ""
        Me.txtFri_B.Text = Nothing
        Me.txtFri_B.Top = 0.001!
        Me.txtFri_B.Width = 0.325!
        '
        'txtThurs_S
        '
        Me.txtThurs_S.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_S.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_S.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_S.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_S.DataField = ""
        Me.txtThurs_S.DistinctField = ""
        Me.txtThurs_S.Height = 0.189!
        Me.txtThurs_S.Left = 6.99!
        Me.txtThurs_S.Name = "txtThurs_S"
        Me.txtThurs_S.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-ali" &
    "gn: center; ddo-char-set: 1"
        Me.txtThurs_S.SummaryGroup = ""
        Me.txtThurs_S.Tag = ""
        Me.txtThurs_S.Text = Nothing
        Me.txtThurs_S.Top = 0.001!
        Me.txtThurs_S.Width = 0.325!
        '
        'txtThurs_L
        '
        Me.txtThurs_L.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_L.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_L.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_L.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_L.DataField = ""
        Me.txtThurs_L.DistinctField = ""
        Me.txtThurs_L.Height = 0.189!
        Me.txtThurs_L.Left = 6.665!
        Me.txtThurs_L.Name = "txtThurs_L"
        Me.txtThurs_L.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-ali" &
    "gn: center; ddo-char-set: 1"
        Me.txtThurs_L.SummaryGroup = ""
        Me.txtThurs_L.Tag = ""
        Me.txtThurs_L.Text = Nothing
        Me.txtThurs_L.Top = 0!
        Me.txtThurs_L.Width = 0.325!
        '
        'txtWed_L
        '
        Me.txtWed_L.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_L.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_L.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_L.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_L.DataField = ""
        Me.txtWed_L.DistinctField = ""
        Me.txtWed_L.Height = 0.189!
        Me.txtWed_L.Left = 5.692!
        Me.txtWed_L.Name = "txtWed_L"
        Me.txtWed_L.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-ali" &
    "gn: center; ddo-char-set: 1"
        Me.txtWed_L.SummaryGroup = ""
        Me.txtWed_L.Tag = ""
        Me.txtWed_L.Text = Nothing
        Me.txtWed_L.Top = 0!
        Me.txtWed_L.Width = 0.325!
        '
        'txtTues_B
        '
        Me.txtTues_B.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_B.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_B.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_B.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_B.DataField = ""
        Me.txtTues_B.DistinctField = ""
        Me.txtTues_B.Height = 0.189!
        Me.txtTues_B.Left = 4.392!
        Me.txtTues_B.Name = "txtTues_B"
        Me.txtTues_B.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-ali" &
    "gn: center; ddo-char-set: 1"
        Me.txtTues_B.SummaryGroup = ""
        Me.txtTues_B.Tag = ""
        Me.txtTues_B.Text = Nothing
        Me.txtTues_B.Top = 0.001!
        Me.txtTues_B.Width = 0.325!
        '
        'txtMon_B
        '
        Me.txtMon_B.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_B.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_B.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_B.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_B.DataField = ""
        Me.txtMon_B.DistinctField = ""
        Me.txtMon_B.Height = 0.189!
        Me.txtMon_B.Left = 3.408!
        Me.txtMon_B.Name = "txtMon_B"
        Me.txtMon_B.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-ali" &
    "gn: center; ddo-char-set: 1"
        Me.txtMon_B.SummaryGroup = ""
        Me.txtMon_B.Tag = ""
        Me.txtMon_B.Text = Nothing
        Me.txtMon_B.Top = 0!
        Me.txtMon_B.Width = 0.3250003!
        '
        'txtChildStatus
        '
        Me.txtChildStatus.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStatus.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStatus.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStatus.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStatus.DataField = "ChildStatus"
        Me.txtChildStatus.DistinctField = ""
        Me.txtChildStatus.Height = 0.189!
        Me.txtChildStatus.Left = 2.508!
        Me.txtChildStatus.Name = "txtChildStatus"
        Me.txtChildStatus.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtChildStatus.SummaryGroup = ""
        Me.txtChildStatus.Tag = ""
        Me.txtChildStatus.Text = "Child Status"
        Me.txtChildStatus.Top = 0!
        Me.txtChildStatus.Width = 0.9000001!
        '
        'txtChildID
        '
        Me.txtChildID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.DistinctField = ""
        Me.txtChildID.Height = 0.189!
        Me.txtChildID.Left = 2!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtChildID.SummaryGroup = ""
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "Child ID"
        Me.txtChildID.Top = 0!
        Me.txtChildID.Width = 0.5080002!
        '
        'txtChildName
        '
        Me.txtChildName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.189!
        Me.txtChildName.Left = 0!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0!
        Me.txtChildName.Width = 2.0!
        '
        'txtMon_L
        '
        Me.txtMon_L.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_L.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_L.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_L.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_L.DataField = ""
        Me.txtMon_L.DistinctField = ""
        Me.txtMon_L.Height = 0.189!
        Me.txtMon_L.Left = 3.733001!
        Me.txtMon_L.Name = "txtMon_L"
        Me.txtMon_L.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-ali" &
    "gn: center; ddo-char-set: 1"
        Me.txtMon_L.SummaryGroup = ""
        Me.txtMon_L.Tag = ""
        Me.txtMon_L.Text = Nothing
        Me.txtMon_L.Top = 0.001!
        Me.txtMon_L.Width = 0.325!
        '
        'txtMon_S
        '
        Me.txtMon_S.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_S.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_S.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_S.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon_S.DataField = ""
        Me.txtMon_S.DistinctField = ""
        Me.txtMon_S.Height = 0.189!
        Me.txtMon_S.Left = 4.067!
        Me.txtMon_S.Name = "txtMon_S"
        Me.txtMon_S.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-ali" &
    "gn: center; ddo-char-set: 1"
        Me.txtMon_S.SummaryGroup = ""
        Me.txtMon_S.Tag = ""
        Me.txtMon_S.Text = Nothing
        Me.txtMon_S.Top = 0!
        Me.txtMon_S.Width = 0.334!
        '
        'txtTues_L
        '
        Me.txtTues_L.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_L.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_L.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_L.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_L.DataField = ""
        Me.txtTues_L.DistinctField = ""
        Me.txtTues_L.Height = 0.189!
        Me.txtTues_L.Left = 4.717!
        Me.txtTues_L.Name = "txtTues_L"
        Me.txtTues_L.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-ali" &
    "gn: center; ddo-char-set: 1"
        Me.txtTues_L.SummaryGroup = ""
        Me.txtTues_L.Tag = ""
        Me.txtTues_L.Text = Nothing
        Me.txtTues_L.Top = 0.001!
        Me.txtTues_L.Width = 0.325!
        '
        'txtTues_S
        '
        Me.txtTues_S.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_S.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_S.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_S.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTues_S.DataField = ""
        Me.txtTues_S.DistinctField = ""
        Me.txtTues_S.Height = 0.189!
        Me.txtTues_S.Left = 5.042!
        Me.txtTues_S.Name = "txtTues_S"
        Me.txtTues_S.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-ali" &
    "gn: center; ddo-char-set: 1"
        Me.txtTues_S.SummaryGroup = ""
        Me.txtTues_S.Tag = ""
        Me.txtTues_S.Text = Nothing
        Me.txtTues_S.Top = 0.001!
        Me.txtTues_S.Width = 0.325!
        '
        'txtWed_B
        '
        Me.txtWed_B.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_B.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_B.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_B.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_B.DataField = ""
        Me.txtWed_B.DistinctField = ""
        Me.txtWed_B.Height = 0.189!
        Me.txtWed_B.Left = 5.367!
        Me.txtWed_B.Name = "txtWed_B"
        Me.txtWed_B.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-ali" &
    "gn: center; ddo-char-set: 1"
        Me.txtWed_B.SummaryGroup = ""
        Me.txtWed_B.Tag = ""
        Me.txtWed_B.Text = Nothing
        Me.txtWed_B.Top = 0!
        Me.txtWed_B.Width = 0.325!
        '
        'txtWed_S
        '
        Me.txtWed_S.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_S.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_S.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_S.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed_S.DataField = ""
        Me.txtWed_S.DistinctField = ""
        Me.txtWed_S.Height = 0.189!
        Me.txtWed_S.Left = 6.017!
        Me.txtWed_S.Name = "txtWed_S"
        Me.txtWed_S.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-ali" &
    "gn: center; ddo-char-set: 1"
        Me.txtWed_S.SummaryGroup = ""
        Me.txtWed_S.Tag = ""
        Me.txtWed_S.Text = Nothing
        Me.txtWed_S.Top = 0!
        Me.txtWed_S.Width = 0.325!
        '
        'txtThurs_B
        '
        Me.txtThurs_B.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_B.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_B.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_B.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThurs_B.DataField = ""
        Me.txtThurs_B.DistinctField = ""
        Me.txtThurs_B.Height = 0.189!
        Me.txtThurs_B.Left = 6.342!
        Me.txtThurs_B.Name = "txtThurs_B"
        Me.txtThurs_B.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-ali" &
    "gn: center; ddo-char-set: 1"
        Me.txtThurs_B.SummaryGroup = ""
        Me.txtThurs_B.Tag = ""
        Me.txtThurs_B.Text = Nothing
        Me.txtThurs_B.Top = 0.001!
        Me.txtThurs_B.Width = 0.325!
        '
        'txtTot_S
        '
        Me.txtTot_S.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_S.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_S.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_S.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_S.DataField = ""
        Me.txtTot_S.DistinctField = ""
        Me.txtTot_S.Height = 0.189!
        Me.txtTot_S.Left = 9.76!
        Me.txtTot_S.Name = "txtTot_S"
        Me.txtTot_S.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-ali" &
    "gn: center; ddo-char-set: 1"
        Me.txtTot_S.SummaryGroup = ""
        Me.txtTot_S.Tag = ""
        Me.txtTot_S.Text = Nothing
        Me.txtTot_S.Top = 0!
        Me.txtTot_S.Width = 0.7400011!
        '
        'txtTot_B
        '
        Me.txtTot_B.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_B.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_B.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_B.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTot_B.DataField = ""
        Me.txtTot_B.DistinctField = ""
        Me.txtTot_B.Height = 0.189!
        Me.txtTot_B.Left = 8.29!
        Me.txtTot_B.Name = "txtTot_B"
        Me.txtTot_B.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-ali" &
    "gn: center; ddo-char-set: 1"
        Me.txtTot_B.SummaryGroup = ""
        Me.txtTot_B.Tag = ""
        Me.txtTot_B.Text = Nothing
        Me.txtTot_B.Top = 0!
        Me.txtTot_B.Width = 0.735!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.Label119, Me.Label42, Me.ReportInfo2})
        Me.PageFooter.Height = 0.1785!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo1.Height = 0.167!
        Me.ReportInfo1.Left = 7.251!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-family: Times New Roman; font-size: 8pt; font-style: italic; text-align: ri" &
    "ght"
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 2.5!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.312!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; " &
    "font-weight: normal; text-align: center"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0!
        Me.Label119.Width = 0.7565833!
        '
        'Label42
        '
        Me.Label42.Height = 0.1666667!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 9.750999!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label42.Tag = ""
        Me.Label42.Text = "Rev. 07/17"
        Me.Label42.Top = 0!
        Me.Label42.Width = 0.7565832!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "{RunDateTime:MMMM d, yyyy}"
        Me.ReportInfo2.Height = 0.1667!
        Me.ReportInfo2.Left = 0!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0!
        Me.ReportInfo2.Width = 3.25!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'ProviderNameGroupHeader
        '
        Me.ProviderNameGroupHeader.DataField = "ProviderID"
        Me.ProviderNameGroupHeader.Height = 0!
        Me.ProviderNameGroupHeader.Name = "ProviderNameGroupHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        Me.ProviderNameFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'WeekStartHeader
        '
        Me.WeekStartHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtAgencyName, Me.Box56, Me.Shape1, Me.Shape2, Me.Label13, Me.Label40, Me.Label35, Me.Label36, Me.Label9, Me.Label8, Me.Label7, Me.Label6, Me.Label5, Me.Line5, Me.Line6, Me.Line8, Me.Line9, Me.Label10, Me.Label11, Me.Line10, Me.Line13, Me.Line14, Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.Line19, Me.Line20, Me.Line21, Me.Line22, Me.Line23, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.Line62, Me.Line7, Me.Line11, Me.Line12, Me.Label12, Me.Label2, Me.TextBox1, Me.Label3, Me.TextBox2, Me.Label4, Me.LogoImage, Me.Line3, Me.Label37, Me.Label38, Me.Label39, Me.Line2, Me.Line25, Me.Line1})
        Me.WeekStartHeader.DataField = "WeekStart"
        Me.WeekStartHeader.Height = 1.306!
        Me.WeekStartHeader.Name = "WeekStartHeader"
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "ProviderName"
        Me.txtAgencyName.Height = 0.3!
        Me.txtAgencyName.Left = 1.508!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; vertical-alig" &
    "n: middle"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "ProviderName"
        Me.txtAgencyName.Top = 0.23!
        Me.txtAgencyName.Width = 1.9!
        '
        'Box56
        '
        Me.Box56.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56.Height = 0.53!
        Me.Box56.Left = 1.458208!
        Me.Box56.LineWeight = 0!
        Me.Box56.Name = "Box56"
        Me.Box56.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box56.Tag = ""
        Me.Box56.Top = 1.164153E-10!
        Me.Box56.Width = 9.041793!
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.48!
        Me.Shape1.Left = 0!
        Me.Shape1.LineWeight = 0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.614!
        Me.Shape1.Width = 10.5!
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.LightGray
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.2!
        Me.Shape2.Left = 0!
        Me.Shape2.LineWeight = 0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 1.094!
        Me.Shape2.Width = 10.5!
        '
        'Label13
        '
        Me.Label13.Height = 0.1889999!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.052!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Child's Name"
        Me.Label13.Top = 0.7640001!
        Me.Label13.Width = 1.948!
        '
        'Label40
        '
        Me.Label40.Height = 0.1889999!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 2!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: left"
        Me.Label40.Tag = ""
        Me.Label40.Text = "Child ID"
        Me.Label40.Top = 0.7640001!
        Me.Label40.Width = 0.5079999!
        '
        'Label35
        '
        Me.Label35.Height = 0.1889999!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 2.508!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Food"
        Me.Label35.Top = 0.675!
        Me.Label35.Width = 0.8499999!
        '
        'Label36
        '
        Me.Label36.Height = 0.1889999!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 2.508!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label36.Tag = ""
        Me.Label36.Text = "Allergies"
        Me.Label36.Top = 0.864!
        Me.Label36.Width = 0.8499999!
        '
        'Label9
        '
        Me.Label9.Height = 0.1889999!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 7.315001!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label9.Tag = ""
        Me.Label9.Text = "FRIDAY"
        Me.Label9.Top = 0.675!
        Me.Label9.Width = 0.9749995!
        '
        'Label8
        '
        Me.Label8.Height = 0.1889999!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.342!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label8.Tag = ""
        Me.Label8.Text = "THURSDAY"
        Me.Label8.Top = 0.675!
        Me.Label8.Width = 0.973!
        '
        'Label7
        '
        Me.Label7.Height = 0.1889999!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.367!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label7.Tag = ""
        Me.Label7.Text = "WEDNESDAY"
        Me.Label7.Top = 0.675!
        Me.Label7.Width = 0.9750004!
        '
        'Label6
        '
        Me.Label6.Height = 0.1889999!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.392!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = "TUESDAY"
        Me.Label6.Top = 0.675!
        Me.Label6.Width = 0.9749999!
        '
        'Label5
        '
        Me.Label5.Height = 0.1889999!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.408!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label5.Tag = ""
        Me.Label5.Text = "MONDAY"
        Me.Label5.Top = 0.675!
        Me.Label5.Width = 0.9840002!
        '
        'Line5
        '
        Me.Line5.Height = 0.68!
        Me.Line5.Left = 3.408!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.614!
        Me.Line5.Width = 0!
        Me.Line5.X1 = 3.408!
        Me.Line5.X2 = 3.408!
        Me.Line5.Y1 = 0.614!
        Me.Line5.Y2 = 1.294!
        '
        'Line6
        '
        Me.Line6.Height = 0.678!
        Me.Line6.Left = 4.392!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.617!
        Me.Line6.Width = 0!
        Me.Line6.X1 = 4.392!
        Me.Line6.X2 = 4.392!
        Me.Line6.Y1 = 0.617!
        Me.Line6.Y2 = 1.295!
        '
        'Line8
        '
        Me.Line8.Height = 0.6719999!
        Me.Line8.Left = 6.342!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.623!
        Me.Line8.Width = 0!
        Me.Line8.X1 = 6.342!
        Me.Line8.X2 = 6.342!
        Me.Line8.Y1 = 0.623!
        Me.Line8.Y2 = 1.295!
        '
        'Line9
        '
        Me.Line9.Height = 0.683!
        Me.Line9.Left = 7.315001!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.61!
        Me.Line9.Width = 0!
        Me.Line9.X1 = 7.315001!
        Me.Line9.X2 = 7.315001!
        Me.Line9.Y1 = 0.61!
        Me.Line9.Y2 = 1.293!
        '
        'Label10
        '
        Me.Label10.Height = 0.1889999!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 8.547!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label10.Tag = ""
        Me.Label10.Text = "WEEKLY"
        Me.Label10.Top = 0.675!
        Me.Label10.Width = 0.8830004!
        '
        'Label11
        '
        Me.Label11.Height = 0.1889999!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 9.43!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label11.Tag = ""
        Me.Label11.Text = "TOTAL"
        Me.Label11.Top = 0.675!
        Me.Label11.Width = 0.8830007!
        '
        'Line10
        '
        Me.Line10.Height = 0.2!
        Me.Line10.Left = 3.733!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 1.106!
        Me.Line10.Width = 0!
        Me.Line10.X1 = 3.733!
        Me.Line10.X2 = 3.733!
        Me.Line10.Y1 = 1.106!
        Me.Line10.Y2 = 1.306!
        '
        'Line13
        '
        Me.Line13.Height = 0.2!
        Me.Line13.Left = 4.067!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 1.106!
        Me.Line13.Width = 0!
        Me.Line13.X1 = 4.067!
        Me.Line13.X2 = 4.067!
        Me.Line13.Y1 = 1.106!
        Me.Line13.Y2 = 1.306!
        '
        'Line14
        '
        Me.Line14.Height = 0.1999999!
        Me.Line14.Left = 4.717!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 1.095!
        Me.Line14.Width = 0!
        Me.Line14.X1 = 4.717!
        Me.Line14.X2 = 4.717!
        Me.Line14.Y1 = 1.095!
        Me.Line14.Y2 = 1.295!
        '
        'Line15
        '
        Me.Line15.Height = 0.2!
        Me.Line15.Left = 5.042!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 1.094!
        Me.Line15.Width = 0!
        Me.Line15.X1 = 5.042!
        Me.Line15.X2 = 5.042!
        Me.Line15.Y1 = 1.094!
        Me.Line15.Y2 = 1.294!
        '
        'Line16
        '
        Me.Line16.Height = 0.1999999!
        Me.Line16.Left = 5.692!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 1.095!
        Me.Line16.Width = 0!
        Me.Line16.X1 = 5.692!
        Me.Line16.X2 = 5.692!
        Me.Line16.Y1 = 1.095!
        Me.Line16.Y2 = 1.295!
        '
        'Line17
        '
        Me.Line17.Height = 0.2!
        Me.Line17.Left = 6.017!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 1.094!
        Me.Line17.Width = 0!
        Me.Line17.X1 = 6.017!
        Me.Line17.X2 = 6.017!
        Me.Line17.Y1 = 1.094!
        Me.Line17.Y2 = 1.294!
        '
        'Line18
        '
        Me.Line18.Height = 0.1999999!
        Me.Line18.Left = 6.667!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 1.095!
        Me.Line18.Width = 0!
        Me.Line18.X1 = 6.667!
        Me.Line18.X2 = 6.667!
        Me.Line18.Y1 = 1.095!
        Me.Line18.Y2 = 1.295!
        '
        'Line19
        '
        Me.Line19.Height = 0.1919999!
        Me.Line19.Left = 6.99!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 1.093!
        Me.Line19.Width = 0!
        Me.Line19.X1 = 6.99!
        Me.Line19.X2 = 6.99!
        Me.Line19.Y1 = 1.093!
        Me.Line19.Y2 = 1.285!
        '
        'Line20
        '
        Me.Line20.Height = 0.2!
        Me.Line20.Left = 7.965!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 1.094!
        Me.Line20.Width = 0!
        Me.Line20.X1 = 7.965!
        Me.Line20.X2 = 7.965!
        Me.Line20.Y1 = 1.094!
        Me.Line20.Y2 = 1.294!
        '
        'Line21
        '
        Me.Line21.Height = 0.1999999!
        Me.Line21.Left = 7.64!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 1.095!
        Me.Line21.Width = 0!
        Me.Line21.X1 = 7.64!
        Me.Line21.X2 = 7.64!
        Me.Line21.Y1 = 1.095!
        Me.Line21.Y2 = 1.295!
        '
        'Line22
        '
        Me.Line22.Height = 0.1999999!
        Me.Line22.Left = 9.76!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 1.093!
        Me.Line22.Width = 0!
        Me.Line22.X1 = 9.76!
        Me.Line22.X2 = 9.76!
        Me.Line22.Y1 = 1.093!
        Me.Line22.Y2 = 1.293!
        '
        'Line23
        '
        Me.Line23.Height = 0.199!
        Me.Line23.Left = 9.025001!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 1.094!
        Me.Line23.Width = 0!
        Me.Line23.X1 = 9.025001!
        Me.Line23.X2 = 9.025001!
        Me.Line23.Y1 = 1.094!
        Me.Line23.Y2 = 1.293!
        '
        'Label14
        '
        Me.Label14.Height = 0.15!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.499!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label14.Tag = ""
        Me.Label14.Text = "B"
        Me.Label14.Top = 1.116!
        Me.Label14.Width = 0.15!
        '
        'Label15
        '
        Me.Label15.Height = 0.15!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.829!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label15.Tag = ""
        Me.Label15.Text = "L"
        Me.Label15.Top = 1.116!
        Me.Label15.Width = 0.15!
        '
        'Label16
        '
        Me.Label16.Height = 0.15!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 4.162!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label16.Tag = ""
        Me.Label16.Text = "S"
        Me.Label16.Top = 1.116!
        Me.Label16.Width = 0.15!
        '
        'Label17
        '
        Me.Label17.Height = 0.15!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 4.49!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label17.Tag = ""
        Me.Label17.Text = "B"
        Me.Label17.Top = 1.116!
        Me.Label17.Width = 0.1500001!
        '
        'Label18
        '
        Me.Label18.Height = 0.15!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 4.817!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label18.Tag = ""
        Me.Label18.Text = "L"
        Me.Label18.Top = 1.116!
        Me.Label18.Width = 0.1500001!
        '
        'Label19
        '
        Me.Label19.Height = 0.15!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 5.12!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label19.Tag = ""
        Me.Label19.Text = "S"
        Me.Label19.Top = 1.116!
        Me.Label19.Width = 0.1500001!
        '
        'Label20
        '
        Me.Label20.Height = 0.15!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 5.458!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label20.Tag = ""
        Me.Label20.Text = "B"
        Me.Label20.Top = 1.116!
        Me.Label20.Width = 0.1500001!
        '
        'Label21
        '
        Me.Label21.Height = 0.15!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 5.781!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label21.Tag = ""
        Me.Label21.Text = "L"
        Me.Label21.Top = 1.116!
        Me.Label21.Width = 0.1500001!
        '
        'Label22
        '
        Me.Label22.Height = 0.15!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 6.115!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label22.Tag = ""
        Me.Label22.Text = "S"
        Me.Label22.Top = 1.116!
        Me.Label22.Width = 0.1500001!
        '
        'Label23
        '
        Me.Label23.Height = 0.15!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 6.423!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label23.Tag = ""
        Me.Label23.Text = "B"
        Me.Label23.Top = 1.116!
        Me.Label23.Width = 0.1500001!
        '
        'Label24
        '
        Me.Label24.Height = 0.15!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 6.757!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label24.Tag = ""
        Me.Label24.Text = "L"
        Me.Label24.Top = 1.116!
        Me.Label24.Width = 0.1500001!
        '
        'Label25
        '
        Me.Label25.Height = 0.15!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 7.091001!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label25.Tag = ""
        Me.Label25.Text = "S"
        Me.Label25.Top = 1.116!
        Me.Label25.Width = 0.1500001!
        '
        'Label26
        '
        Me.Label26.Height = 0.15!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 7.4!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label26.Tag = ""
        Me.Label26.Text = "B"
        Me.Label26.Top = 1.116!
        Me.Label26.Width = 0.1499996!
        '
        'Label27
        '
        Me.Label27.Height = 0.15!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 7.746!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label27.Tag = ""
        Me.Label27.Text = "L"
        Me.Label27.Top = 1.116!
        Me.Label27.Width = 0.1499996!
        '
        'Label28
        '
        Me.Label28.Height = 0.15!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 8.072001!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label28.Tag = ""
        Me.Label28.Text = "S"
        Me.Label28.Top = 1.116!
        Me.Label28.Width = 0.1499996!
        '
        'Label29
        '
        Me.Label29.Height = 0.15!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 8.547!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label29.Tag = ""
        Me.Label29.Text = "B"
        Me.Label29.Top = 1.116!
        Me.Label29.Width = 0.1499996!
        '
        'Label30
        '
        Me.Label30.Height = 0.15!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 9.33!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label30.Tag = ""
        Me.Label30.Text = "L"
        Me.Label30.Top = 1.116!
        Me.Label30.Width = 0.1499996!
        '
        'Label31
        '
        Me.Label31.Height = 0.15!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 10.039!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: center"
        Me.Label31.Tag = ""
        Me.Label31.Text = "S"
        Me.Label31.Top = 1.116!
        Me.Label31.Width = 0.1499996!
        '
        'Line62
        '
        Me.Line62.Height = 0.68!
        Me.Line62.Left = 2!
        Me.Line62.LineWeight = 1.0!
        Me.Line62.Name = "Line62"
        Me.Line62.Top = 0.614!
        Me.Line62.Width = 0!
        Me.Line62.X1 = 2!
        Me.Line62.X2 = 2!
        Me.Line62.Y1 = 0.614!
        Me.Line62.Y2 = 1.294!
        '
        'Line7
        '
        Me.Line7.Height = 0.683!
        Me.Line7.Left = 5.367!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.61!
        Me.Line7.Width = 0!
        Me.Line7.X1 = 5.367!
        Me.Line7.X2 = 5.367!
        Me.Line7.Y1 = 0.61!
        Me.Line7.Y2 = 1.293!
        '
        'Line11
        '
        Me.Line11.Height = 0.683!
        Me.Line11.Left = 8.29!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.61!
        Me.Line11.Width = 0!
        Me.Line11.X1 = 8.29!
        Me.Line11.X2 = 8.29!
        Me.Line11.Y1 = 0.61!
        Me.Line11.Y2 = 1.293!
        '
        'Line12
        '
        Me.Line12.Height = 0!
        Me.Line12.Left = 2.508001!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0.864!
        Me.Line12.Width = 7.991999!
        Me.Line12.X1 = 10.5!
        Me.Line12.X2 = 2.508001!
        Me.Line12.Y1 = 0.864!
        Me.Line12.Y2 = 0.864!
        '
        'Label12
        '
        Me.Label12.Height = 0.1889999!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 1.508!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "CENTER:"
        Me.Label12.Top = 0.0309999!
        Me.Label12.Width = 1.0!
        '
        'Label2
        '
        Me.Label2.Height = 0.1889999!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.458!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "CLASSROOM:"
        Me.Label2.Top = 0.021!
        Me.Label2.Width = 0.7999997!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ClassName"
        Me.TextBox1.Height = 0.2299999!
        Me.TextBox1.Left = 3.458!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; vertical-align" &
    ": middle"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Classroom"
        Me.TextBox1.Top = 0.2200001!
        Me.TextBox1.Width = 1.812!
        '
        'Label3
        '
        Me.Label3.Height = 0.1889999!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 5.408!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "WEEK OF:"
        Me.Label3.Top = 0.031!
        Me.Label3.Width = 0.6092081!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "CalendarWeek"
        Me.TextBox2.Height = 0.2299999!
        Me.TextBox2.Left = 5.408!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; vertical-align" &
    ": middle"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "CalendarWeek"
        Me.TextBox2.Top = 0.23!
        Me.TextBox2.Width = 2.814!
        '
        'Label4
        '
        Me.Label4.Height = 0.1889999!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 8.33!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "KEY"
        Me.Label4.Top = 0.041!
        Me.Label4.Width = 1.0!
        '
        'LogoImage
        '
        Me.LogoImage.Height = 0.573!
        Me.LogoImage.HyperLink = Nothing
        Me.LogoImage.ImageData = Nothing
        Me.LogoImage.Left = 0.008000016!
        Me.LogoImage.Name = "LogoImage"
        Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.LogoImage.Top = 1.164153E-10!
        Me.LogoImage.Width = 1.3!
        '
        'Line3
        '
        Me.Line3.Height = 0.53!
        Me.Line3.Left = 3.408!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.001!
        Me.Line3.Width = 0.000207901!
        Me.Line3.X1 = 3.408!
        Me.Line3.X2 = 3.408208!
        Me.Line3.Y1 = 0.001!
        Me.Line3.Y2 = 0.531!
        '
        'Label37
        '
        Me.Label37.Height = 0.1889999!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 8.33!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 6.75pt; font-weight: bold; text-align: left"
        Me.Label37.Tag = ""
        Me.Label37.Text = "X-Present"
        Me.Label37.Top = 0.271!
        Me.Label37.Width = 0.58!
        '
        'Label38
        '
        Me.Label38.Height = 0.189!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 8.910001!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 6.75pt; font-weight: bold; text-align: left"
        Me.Label38.Tag = ""
        Me.Label38.Text = "0-No meal to Record"
        Me.Label38.Top = 0.271!
        Me.Label38.Width = 1.231!
        '
        'Label39
        '
        Me.Label39.Height = 0.1889999!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 9.925!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-size: 6.75pt; font-weight: bold; text-align: left"
        Me.Label39.Tag = ""
        Me.Label39.Text = "A-Absent"
        Me.Label39.Top = 0.271!
        Me.Label39.Width = 0.56!
        '
        'Line2
        '
        Me.Line2.Height = 0.53!
        Me.Line2.Left = 5.367!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0!
        Me.Line2.Width = 0!
        Me.Line2.X1 = 5.367!
        Me.Line2.X2 = 5.367!
        Me.Line2.Y1 = 0!
        Me.Line2.Y2 = 0.53!
        '
        'Line25
        '
        Me.Line25.Height = 0.692!
        Me.Line25.Left = 2.508!
        Me.Line25.LineWeight = 1.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 0.614!
        Me.Line25.Width = 0!
        Me.Line25.X1 = 2.508!
        Me.Line25.X2 = 2.508!
        Me.Line25.Y1 = 0.614!
        Me.Line25.Y2 = 1.306!
        '
        'Line1
        '
        Me.Line1.Height = 0.529!
        Me.Line1.Left = 8.29!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.002!
        Me.Line1.Width = 0!
        Me.Line1.X1 = 8.29!
        Me.Line1.X2 = 8.29!
        Me.Line1.Y1 = 0.002!
        Me.Line1.Y2 = 0.531!
        '
        'WeekStartFooter
        '
        Me.WeekStartFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label34, Me.Shape4, Me.Line43, Me.Line44, Me.Line45, Me.Line46, Me.Line47, Me.Line48, Me.Line49, Me.Line50, Me.Line51, Me.Line52, Me.Line53, Me.Line54, Me.Line55, Me.Line56, Me.Line57, Me.Line58, Me.Line59, Me.Line60, Me.Line61, Me.Line24})
        Me.WeekStartFooter.Height = 0.29375!
        Me.WeekStartFooter.Name = "WeekStartFooter"
        Me.WeekStartFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label34
        '
        Me.Label34.Height = 0.1889999!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.9580001!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: center; ddo-cha" &
    "r-set: 1"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Total Meals"
        Me.Label34.Top = 0!
        Me.Label34.Width = 1.0!
        '
        'Shape4
        '
        Me.Shape4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Height = 0.2!
        Me.Shape4.Left = 0!
        Me.Shape4.LineWeight = 0!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Tag = ""
        Me.Shape4.Top = 0!
        Me.Shape4.Width = 10.5!
        '
        'Line43
        '
        Me.Line43.Height = 0.2!
        Me.Line43.Left = 2!
        Me.Line43.LineWeight = 1.0!
        Me.Line43.Name = "Line43"
        Me.Line43.Top = 0!
        Me.Line43.Width = 0!
        Me.Line43.X1 = 2!
        Me.Line43.X2 = 2!
        Me.Line43.Y1 = 0!
        Me.Line43.Y2 = 0.2!
        '
        'Line44
        '
        Me.Line44.Height = 0.2!
        Me.Line44.Left = 3.408!
        Me.Line44.LineWeight = 1.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Top = 0!
        Me.Line44.Width = 0!
        Me.Line44.X1 = 3.408!
        Me.Line44.X2 = 3.408!
        Me.Line44.Y1 = 0!
        Me.Line44.Y2 = 0.2!
        '
        'Line45
        '
        Me.Line45.Height = 0.2!
        Me.Line45.Left = 3.733!
        Me.Line45.LineWeight = 1.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Top = 0!
        Me.Line45.Width = 0!
        Me.Line45.X1 = 3.733!
        Me.Line45.X2 = 3.733!
        Me.Line45.Y1 = 0!
        Me.Line45.Y2 = 0.2!
        '
        'Line46
        '
        Me.Line46.Height = 0.2!
        Me.Line46.Left = 4.067!
        Me.Line46.LineWeight = 1.0!
        Me.Line46.Name = "Line46"
        Me.Line46.Top = 0!
        Me.Line46.Width = 0!
        Me.Line46.X1 = 4.067!
        Me.Line46.X2 = 4.067!
        Me.Line46.Y1 = 0!
        Me.Line46.Y2 = 0.2!
        '
        'Line47
        '
        Me.Line47.Height = 0.2!
        Me.Line47.Left = 4.392!
        Me.Line47.LineWeight = 1.0!
        Me.Line47.Name = "Line47"
        Me.Line47.Top = 0!
        Me.Line47.Width = 0!
        Me.Line47.X1 = 4.392!
        Me.Line47.X2 = 4.392!
        Me.Line47.Y1 = 0!
        Me.Line47.Y2 = 0.2!
        '
        'Line48
        '
        Me.Line48.Height = 0.2!
        Me.Line48.Left = 4.717!
        Me.Line48.LineWeight = 1.0!
        Me.Line48.Name = "Line48"
        Me.Line48.Top = 0!
        Me.Line48.Width = 0!
        Me.Line48.X1 = 4.717!
        Me.Line48.X2 = 4.717!
        Me.Line48.Y1 = 0!
        Me.Line48.Y2 = 0.2!
        '
        'Line49
        '
        Me.Line49.Height = 0.2!
        Me.Line49.Left = 5.042!
        Me.Line49.LineWeight = 1.0!
        Me.Line49.Name = "Line49"
        Me.Line49.Top = 0!
        Me.Line49.Width = 0!
        Me.Line49.X1 = 5.042!
        Me.Line49.X2 = 5.042!
        Me.Line49.Y1 = 0!
        Me.Line49.Y2 = 0.2!
        '
        'Line50
        '
        Me.Line50.Height = 0.2!
        Me.Line50.Left = 5.367!
        Me.Line50.LineWeight = 1.0!
        Me.Line50.Name = "Line50"
        Me.Line50.Top = 0!
        Me.Line50.Width = 0!
        Me.Line50.X1 = 5.367!
        Me.Line50.X2 = 5.367!
        Me.Line50.Y1 = 0!
        Me.Line50.Y2 = 0.2!
        '
        'Line51
        '
        Me.Line51.Height = 0.2!
        Me.Line51.Left = 5.692!
        Me.Line51.LineWeight = 1.0!
        Me.Line51.Name = "Line51"
        Me.Line51.Top = 0!
        Me.Line51.Width = 0!
        Me.Line51.X1 = 5.692!
        Me.Line51.X2 = 5.692!
        Me.Line51.Y1 = 0!
        Me.Line51.Y2 = 0.2!
        '
        'Line52
        '
        Me.Line52.Height = 0.2!
        Me.Line52.Left = 6.017!
        Me.Line52.LineWeight = 1.0!
        Me.Line52.Name = "Line52"
        Me.Line52.Top = 0!
        Me.Line52.Width = 0!
        Me.Line52.X1 = 6.017!
        Me.Line52.X2 = 6.017!
        Me.Line52.Y1 = 0!
        Me.Line52.Y2 = 0.2!
        '
        'Line53
        '
        Me.Line53.Height = 0.2!
        Me.Line53.Left = 6.342!
        Me.Line53.LineWeight = 1.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Top = 0!
        Me.Line53.Width = 0!
        Me.Line53.X1 = 6.342!
        Me.Line53.X2 = 6.342!
        Me.Line53.Y1 = 0!
        Me.Line53.Y2 = 0.2!
        '
        'Line54
        '
        Me.Line54.Height = 0.2!
        Me.Line54.Left = 6.665!
        Me.Line54.LineWeight = 1.0!
        Me.Line54.Name = "Line54"
        Me.Line54.Top = 0!
        Me.Line54.Width = 0!
        Me.Line54.X1 = 6.665!
        Me.Line54.X2 = 6.665!
        Me.Line54.Y1 = 0!
        Me.Line54.Y2 = 0.2!
        '
        'Line55
        '
        Me.Line55.Height = 0.2!
        Me.Line55.Left = 6.99!
        Me.Line55.LineWeight = 1.0!
        Me.Line55.Name = "Line55"
        Me.Line55.Top = 0!
        Me.Line55.Width = 0!
        Me.Line55.X1 = 6.99!
        Me.Line55.X2 = 6.99!
        Me.Line55.Y1 = 0!
        Me.Line55.Y2 = 0.2!
        '
        'Line56
        '
        Me.Line56.Height = 0.2!
        Me.Line56.Left = 7.315!
        Me.Line56.LineWeight = 1.0!
        Me.Line56.Name = "Line56"
        Me.Line56.Top = 0!
        Me.Line56.Width = 0!
        Me.Line56.X1 = 7.315!
        Me.Line56.X2 = 7.315!
        Me.Line56.Y1 = 0!
        Me.Line56.Y2 = 0.2!
        '
        'Line57
        '
        Me.Line57.Height = 0.2!
        Me.Line57.Left = 7.64!
        Me.Line57.LineWeight = 1.0!
        Me.Line57.Name = "Line57"
        Me.Line57.Top = 0!
        Me.Line57.Width = 0!
        Me.Line57.X1 = 7.64!
        Me.Line57.X2 = 7.64!
        Me.Line57.Y1 = 0!
        Me.Line57.Y2 = 0.2!
        '
        'Line58
        '
        Me.Line58.Height = 0.2!
        Me.Line58.Left = 7.965!
        Me.Line58.LineWeight = 1.0!
        Me.Line58.Name = "Line58"
        Me.Line58.Top = 0!
        Me.Line58.Width = 0!
        Me.Line58.X1 = 7.965!
        Me.Line58.X2 = 7.965!
        Me.Line58.Y1 = 0!
        Me.Line58.Y2 = 0.2!
        '
        'Line59
        '
        Me.Line59.Height = 0.2!
        Me.Line59.Left = 8.29!
        Me.Line59.LineWeight = 1.0!
        Me.Line59.Name = "Line59"
        Me.Line59.Top = 0!
        Me.Line59.Width = 0!
        Me.Line59.X1 = 8.29!
        Me.Line59.X2 = 8.29!
        Me.Line59.Y1 = 0!
        Me.Line59.Y2 = 0.2!
        '
        'Line60
        '
        Me.Line60.Height = 0.2!
        Me.Line60.Left = 9.025!
        Me.Line60.LineWeight = 1.0!
        Me.Line60.Name = "Line60"
        Me.Line60.Top = 0!
        Me.Line60.Width = 0!
        Me.Line60.X1 = 9.025!
        Me.Line60.X2 = 9.025!
        Me.Line60.Y1 = 0!
        Me.Line60.Y2 = 0.2!
        '
        'Line61
        '
        Me.Line61.Height = 0.2!
        Me.Line61.Left = 9.76!
        Me.Line61.LineWeight = 1.0!
        Me.Line61.Name = "Line61"
        Me.Line61.Top = 0!
        Me.Line61.Width = 0!
        Me.Line61.X1 = 9.76!
        Me.Line61.X2 = 9.76!
        Me.Line61.Y1 = 0!
        Me.Line61.Y2 = 0.2!
        '
        'Line24
        '
        Me.Line24.Height = 0.2!
        Me.Line24.Left = 2.508!
        Me.Line24.LineWeight = 1.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 0!
        Me.Line24.Width = 0!
        Me.Line24.X1 = 2.508!
        Me.Line24.X2 = 2.508!
        Me.Line24.Y1 = 0!
        Me.Line24.Y2 = 0.2!
        '
        'ClassroomIDHeader
        '
        Me.ClassroomIDHeader.DataField = "ClassroomID"
        Me.ClassroomIDHeader.Height = 0!
        Me.ClassroomIDHeader.Name = "ClassroomIDHeader"
        '
        'ClassroomIDFooter
        '
        Me.ClassroomIDFooter.Height = 0!
        Me.ClassroomIDFooter.Name = "ClassroomIDFooter"
        Me.ClassroomIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'MealCountReport
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.2!
        Me.PageSettings.Margins.Right = 0.2!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.50075!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProviderNameGroupHeader)
        Me.Sections.Add(Me.ClassroomIDHeader)
        Me.Sections.Add(Me.WeekStartHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.WeekStartFooter)
        Me.Sections.Add(Me.ClassroomIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTot_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFri_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFri_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFri_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtThurs_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtThurs_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWed_L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTues_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMon_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
