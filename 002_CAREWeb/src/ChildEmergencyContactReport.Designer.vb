<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ChildEmergencyContactReport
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChildEmergencyContactReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Label3, Me.txtSpecialistName, Me.Line1, Me.Label2, Me.TextBox2, Me.Line2, Me.Label1, Me.TextBox3, Me.Line3, Me.Label5, Me.TextBox5, Me.Line5, Me.Label7, Me.Label8, Me.TextBox8, Me.Line8, Me.Label4, Me.TextBox4, Me.Line4, Me.Label6, Me.TextBox6, Me.Line6, Me.Label10, Me.Label11, Me.TextBox9, Me.Line9, Me.Label12, Me.TextBox10, Me.Line10, Me.Label13, Me.TextBox11, Me.Line11, Me.Label14, Me.TextBox16, Me.Label28, Me.TextBox23, Me.Line23, Me.Label9, Me.TextBox7, Me.Line7, Me.Label29, Me.TextBox24, Me.Line24})
        Me.PageHeader.Height = 3.44825!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.333!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "4pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "CHILD CARE EMERGENCY CONTACT INFORMATION "
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 7.834001!
        '
        'Label3
        '
        Me.Label3.Height = 0.2604167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "Child Name:"
        Me.Label3.Top = 0.5833333!
        Me.Label3.Width = 1.25!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.CanGrow = False
        Me.txtSpecialistName.DataField = "ChildName"
        Me.txtSpecialistName.Height = 0.261!
        Me.txtSpecialistName.Left = 1.25!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal" &
    "; text-align: left; white-space: nowrap"
        Me.txtSpecialistName.Tag = ""
        Me.txtSpecialistName.Text = "ChildName"
        Me.txtSpecialistName.Top = 0.583!
        Me.txtSpecialistName.Width = 3.75!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 1.25!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.844!
        Me.Line1.Width = 3.75!
        Me.Line1.X1 = 1.25!
        Me.Line1.X2 = 5.0!
        Me.Line1.Y1 = 0.844!
        Me.Line1.Y2 = 0.844!
        '
        'Label2
        '
        Me.Label2.Height = 0.2604167!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 5.078!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label2.Tag = "DetachedLabel"
        Me.Label2.Text = "Birth Date:"
        Me.Label2.Top = 0.583!
        Me.Label2.Width = 1.25!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "BirthDate"
        Me.TextBox2.Height = 0.2610001!
        Me.TextBox2.Left = 6.328!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "BirthDate"
        Me.TextBox2.Top = 0.5826667!
        Me.TextBox2.Width = 1.506001!
        '
        'Line2
        '
        Me.Line2.Height = 0.0003333688!
        Me.Line2.Left = 6.328!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.8436666!
        Me.Line2.Width = 1.506001!
        Me.Line2.X1 = 6.328!
        Me.Line2.X2 = 7.834001!
        Me.Line2.Y1 = 0.8436666!
        Me.Line2.Y2 = 0.844!
        '
        'Label1
        '
        Me.Label1.Height = 0.2604167!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label1.Tag = "DetachedLabel"
        Me.Label1.Text = "Address:"
        Me.Label1.Top = 0.964!
        Me.Label1.Width = 1.25!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "Address"
        Me.TextBox3.Height = 0.2610001!
        Me.TextBox3.Left = 1.25!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "Address"
        Me.TextBox3.Top = 0.9636667!
        Me.TextBox3.Width = 6.584001!
        '
        'Line3
        '
        Me.Line3.Height = 0.0003330708!
        Me.Line3.Left = 1.25!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 1.224667!
        Me.Line3.Width = 6.584001!
        Me.Line3.X1 = 1.25!
        Me.Line3.X2 = 7.834001!
        Me.Line3.Y1 = 1.224667!
        Me.Line3.Y2 = 1.225!
        '
        'Label5
        '
        Me.Label5.Height = 0.2604167!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label5.Tag = "DetachedLabel"
        Me.Label5.Text = "Primary Parent First Name:"
        Me.Label5.Top = 1.394!
        Me.Label5.Width = 2.052!
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.DataField = "PrimaryParentLastName"
        Me.TextBox5.Height = 0.2610001!
        Me.TextBox5.Left = 5.355!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "PrimaryParentName"
        Me.TextBox5.Top = 1.393667!
        Me.TextBox5.Width = 2.426!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 5.365!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 1.655!
        Me.Line5.Width = 2.416!
        Me.Line5.X1 = 5.365!
        Me.Line5.X2 = 7.781!
        Me.Line5.Y1 = 1.655!
        Me.Line5.Y2 = 1.655!
        '
        'Label7
        '
        Me.Label7.Height = 0.2604167!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label7.Tag = "DetachedLabel"
        Me.Label7.Text = "Telephone:"
        Me.Label7.Top = 1.806!
        Me.Label7.Width = 0.9580001!
        '
        'Label8
        '
        Me.Label8.Height = 0.2604167!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.766!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label8.Tag = "DetachedLabel"
        Me.Label8.Text = "Cell"
        Me.Label8.Top = 1.806!
        Me.Label8.Width = 0.3850003!
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "PrimaryCellNumber"
        Me.TextBox8.Height = 0.2610001!
        Me.TextBox8.Left = 6.234!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "PrimaryCellNumber"
        Me.TextBox8.Top = 1.805333!
        Me.TextBox8.Width = 1.600001!
        '
        'Line8
        '
        Me.Line8.Height = 0.0006670952!
        Me.Line8.Left = 6.234!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 2.066!
        Me.Line8.Width = 1.6!
        Me.Line8.X1 = 6.234!
        Me.Line8.X2 = 7.834!
        Me.Line8.Y1 = 2.066!
        Me.Line8.Y2 = 2.066667!
        '
        'Label4
        '
        Me.Label4.Height = 0.2604167!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.9580001!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label4.Tag = "DetachedLabel"
        Me.Label4.Text = "Home"
        Me.Label4.Top = 1.805!
        Me.Label4.Width = 0.541!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "PrimaryHomeNumber"
        Me.TextBox4.Height = 0.2610001!
        Me.TextBox4.Left = 1.546!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "PrimaryHomeNumber"
        Me.TextBox4.Top = 1.804!
        Me.TextBox4.Width = 1.506001!
        '
        'Line4
        '
        Me.Line4.Height = 0.0003318787!
        Me.Line4.Left = 1.546!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 2.065001!
        Me.Line4.Width = 1.506!
        Me.Line4.X1 = 1.546!
        Me.Line4.X2 = 3.052!
        Me.Line4.Y1 = 2.065001!
        Me.Line4.Y2 = 2.065333!
        '
        'Label6
        '
        Me.Label6.Height = 0.2604167!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.162!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label6.Tag = "DetachedLabel"
        Me.Label6.Text = "Work"
        Me.Label6.Top = 1.806!
        Me.Label6.Width = 0.687!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "PrimaryWorkNumber"
        Me.TextBox6.Height = 0.2610001!
        Me.TextBox6.Left = 3.849!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "PrimaryWorkNumber"
        Me.TextBox6.Top = 1.804!
        Me.TextBox6.Width = 1.85!
        '
        'Line6
        '
        Me.Line6.Height = 0.001000166!
        Me.Line6.Left = 3.849!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 2.064!
        Me.Line6.Width = 1.85!
        Me.Line6.X1 = 3.849!
        Me.Line6.X2 = 5.699!
        Me.Line6.Y1 = 2.064!
        Me.Line6.Y2 = 2.065!
        '
        'Label10
        '
        Me.Label10.Height = 0.2604167!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.01!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label10.Tag = "DetachedLabel"
        Me.Label10.Text = "Telephone:"
        Me.Label10.Top = 2.602!
        Me.Label10.Width = 0.958!
        '
        'Label11
        '
        Me.Label11.Height = 0.2604167!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.776!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label11.Tag = "DetachedLabel"
        Me.Label11.Text = "Cell"
        Me.Label11.Top = 2.602!
        Me.Label11.Width = 0.3749998!
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.DataField = "SecondaryCellNumber"
        Me.TextBox9.Height = 0.2610001!
        Me.TextBox9.Left = 6.234!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "SecondaryHomeNumberWorkNumber"
        Me.TextBox9.Top = 2.601333!
        Me.TextBox9.Width = 1.610001!
        '
        'Line9
        '
        Me.Line9.Height = 0.0006670952!
        Me.Line9.Left = 6.234!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 2.862!
        Me.Line9.Width = 1.61!
        Me.Line9.X1 = 6.234!
        Me.Line9.X2 = 7.844!
        Me.Line9.Y1 = 2.862!
        Me.Line9.Y2 = 2.862667!
        '
        'Label12
        '
        Me.Label12.Height = 0.2604167!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.9679999!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label12.Tag = "DetachedLabel"
        Me.Label12.Text = "Home"
        Me.Label12.Top = 2.601!
        Me.Label12.Width = 0.541!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.DataField = "SecondaryHomeNumber"
        Me.TextBox10.Height = 0.2610001!
        Me.TextBox10.Left = 1.556!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "SecondaryHomeNumber"
        Me.TextBox10.Top = 2.6!
        Me.TextBox10.Width = 1.506001!
        '
        'Line10
        '
        Me.Line10.Height = 0.0003330708!
        Me.Line10.Left = 1.556!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 2.861001!
        Me.Line10.Width = 1.506!
        Me.Line10.X1 = 1.556!
        Me.Line10.X2 = 3.062!
        Me.Line10.Y1 = 2.861001!
        Me.Line10.Y2 = 2.861334!
        '
        'Label13
        '
        Me.Label13.Height = 0.2604167!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.172!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label13.Tag = "DetachedLabel"
        Me.Label13.Text = "Work"
        Me.Label13.Top = 2.602!
        Me.Label13.Width = 0.687!
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = False
        Me.TextBox11.DataField = "SecondaryWorkNumber"
        Me.TextBox11.Height = 0.2610001!
        Me.TextBox11.Left = 3.859001!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = resources.GetString("TextBox11.OutputFormat")
        Me.TextBox11.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "SecondaryHomeNumberWorkNumber"
        Me.TextBox11.Top = 2.6!
        Me.TextBox11.Width = 1.84!
        '
        'Line11
        '
        Me.Line11.Height = 0.001000166!
        Me.Line11.Left = 3.859001!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 2.86!
        Me.Line11.Width = 1.839999!
        Me.Line11.X1 = 3.859001!
        Me.Line11.X2 = 5.699!
        Me.Line11.Y1 = 2.86!
        Me.Line11.Y2 = 2.861!
        '
        'Label14
        '
        Me.Label14.Height = 0.2604167!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.02000034!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label14.Tag = "DetachedLabel"
        Me.Label14.Text = "EMERGENCY CONTACT:"
        Me.Label14.Top = 3.136!
        Me.Label14.Width = 2.104!
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.Height = 0.26!
        Me.TextBox16.Left = 2.124!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "(to whom child may be released if guardian is unavailable)"
        Me.TextBox16.Top = 3.136!
        Me.TextBox16.Width = 4.279!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label15, Me.TextBox1, Me.Line12, Me.Label16, Me.Label17, Me.TextBox12, Me.Line13, Me.Label18, Me.TextBox13, Me.Line14, Me.Label19, Me.TextBox14, Me.Line15, Me.Label20, Me.TextBox15, Me.Line16})
        Me.Detail1.Height = 0.8986944!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Label15
        '
        Me.Label15.Height = 0.2604167!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.1063747!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label15.Tag = "DetachedLabel"
        Me.Label15.Text = "Name:"
        Me.Label15.Top = 0.0003333092!
        Me.Label15.Width = 0.7186253!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "ContactName"
        Me.TextBox1.Height = 0.2610001!
        Me.TextBox1.Left = 0.825!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ContactName"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 4.53!
        '
        'Line12
        '
        Me.Line12.Height = 0.001000017!
        Me.Line12.Left = 0.825!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 0.26!
        Me.Line12.Width = 4.54!
        Me.Line12.X1 = 0.825!
        Me.Line12.X2 = 5.365!
        Me.Line12.Y1 = 0.26!
        Me.Line12.Y2 = 0.261!
        '
        'Label16
        '
        Me.Label16.Height = 0.2604167!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.1063747!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label16.Tag = "DetachedLabel"
        Me.Label16.Text = "Telephone:"
        Me.Label16.Top = 0.4123333!
        Me.Label16.Width = 0.958!
        '
        'Label17
        '
        Me.Label17.Height = 0.2604167!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 5.776!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label17.Tag = "DetachedLabel"
        Me.Label17.Text = "Cell"
        Me.Label17.Top = 0.4103334!
        Me.Label17.Width = 0.375!
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = False
        Me.TextBox12.DataField = "CellNumber"
        Me.TextBox12.Height = 0.2583334!
        Me.TextBox12.Left = 6.184!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "WorkNumber"
        Me.TextBox12.Top = 0.4116666!
        Me.TextBox12.Width = 1.756375!
        '
        'Line13
        '
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 6.184!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 0.673!
        Me.Line13.Width = 1.756375!
        Me.Line13.X1 = 6.184!
        Me.Line13.X2 = 7.940375!
        Me.Line13.Y1 = 0.673!
        Me.Line13.Y2 = 0.673!
        '
        'Label18
        '
        Me.Label18.Height = 0.2604167!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 1.064375!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label18.Tag = "DetachedLabel"
        Me.Label18.Text = "Home"
        Me.Label18.Top = 0.4113333!
        Me.Label18.Width = 0.541!
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = False
        Me.TextBox13.DataField = "HomeNumber"
        Me.TextBox13.Height = 0.2610001!
        Me.TextBox13.Left = 1.652375!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "HomeNumber"
        Me.TextBox13.Top = 0.4103334!
        Me.TextBox13.Width = 1.506001!
        '
        'Line14
        '
        Me.Line14.Height = 0.0003325939!
        Me.Line14.Left = 1.652375!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 0.6713341!
        Me.Line14.Width = 1.506!
        Me.Line14.X1 = 1.652375!
        Me.Line14.X2 = 3.158375!
        Me.Line14.Y1 = 0.6713341!
        Me.Line14.Y2 = 0.6716667!
        '
        'Label19
        '
        Me.Label19.Height = 0.2604167!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 3.268375!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label19.Tag = "DetachedLabel"
        Me.Label19.Text = "Work"
        Me.Label19.Top = 0.4123333!
        Me.Label19.Width = 0.687!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "WorkNumber"
        Me.TextBox14.Height = 0.2610001!
        Me.TextBox14.Left = 3.955375!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.OutputFormat = resources.GetString("TextBox14.OutputFormat")
        Me.TextBox14.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "WorkNumber"
        Me.TextBox14.Top = 0.4103334!
        Me.TextBox14.Width = 1.743625!
        '
        'Line15
        '
        Me.Line15.Height = 0.0003333092!
        Me.Line15.Left = 3.955375!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 0.67!
        Me.Line15.Width = 1.743625!
        Me.Line15.X1 = 3.955375!
        Me.Line15.X2 = 5.699!
        Me.Line15.Y1 = 0.6703333!
        Me.Line15.Y2 = 0.67!
        '
        'Label20
        '
        Me.Label20.Height = 0.2604167!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 5.443!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label20.Tag = "DetachedLabel"
        Me.Label20.Text = "Relationship:"
        Me.Label20.Top = 0.0!
        Me.Label20.Width = 0.9909997!
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = False
        Me.TextBox15.DataField = "RelationShip"
        Me.TextBox15.Height = 0.2610001!
        Me.TextBox15.Left = 6.434!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "RelationShip"
        Me.TextBox15.Top = 0.001333177!
        Me.TextBox15.Width = 1.506001!
        '
        'Line16
        '
        Me.Line16.Height = 0.0003325045!
        Me.Line16.Left = 6.434!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.262334!
        Me.Line16.Width = 1.506001!
        Me.Line16.X1 = 6.434!
        Me.Line16.X2 = 7.940001!
        Me.Line16.Y1 = 0.262334!
        Me.Line16.Y2 = 0.2626665!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Height = 0.3437496!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0!
        Me.Line32.LineWeight = 0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0!
        Me.Line32.Width = 8.0!
        Me.Line32.X1 = 0!
        Me.Line32.X2 = 8.0!
        Me.Line32.Y1 = 0!
        Me.Line32.Y2 = 0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 9.536743E-07!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.04999995!
        Me.ReportInfo1.Width = 2.426999!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.792!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.04999995!
        Me.ReportInfo2.Width = 3.125!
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
        Me.Label119.Top = 0.04166698!
        Me.Label119.Width = 0.7565833!
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = False
        Me.TextBox22.DataField = "DentistAddress"
        Me.TextBox22.Height = 0.2610001!
        Me.TextBox22.Left = 1.071!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.OutputFormat = resources.GetString("TextBox22.OutputFormat")
        Me.TextBox22.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox22.Tag = ""
        Me.TextBox22.Text = "DentistAddress"
        Me.TextBox22.Top = 1.579!
        Me.TextBox22.Width = 4.475!
        '
        'Label21
        '
        Me.Label21.Height = 0.2604167!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.09900001!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label21.Tag = "DetachedLabel"
        Me.Label21.Text = "CHILD'S MEDICAL INFORMATION:"
        Me.Label21.Top = 0!
        Me.Label21.Width = 3.849!
        '
        'Label22
        '
        Me.Label22.Height = 0.2604167!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.09300008!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label22.Tag = "DetachedLabel"
        Me.Label22.Text = "Physician Name:"
        Me.Label22.Top = 0.365!
        Me.Label22.Width = 1.333!
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = False
        Me.TextBox17.DataField = "PhysicianName"
        Me.TextBox17.Height = 0.2610001!
        Me.TextBox17.Left = 1.426!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "PhysicianName"
        Me.TextBox17.Top = 0.365!
        Me.TextBox17.Width = 6.500999!
        '
        'Line17
        '
        Me.Line17.Height = 0.0006664991!
        Me.Line17.Left = 1.426!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 0.6253335!
        Me.Line17.Width = 6.501!
        Me.Line17.X1 = 1.426!
        Me.Line17.X2 = 7.927!
        Me.Line17.Y1 = 0.6253335!
        Me.Line17.Y2 = 0.626!
        '
        'Label23
        '
        Me.Label23.Height = 0.2604167!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.09300008!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label23.Tag = "DetachedLabel"
        Me.Label23.Text = "Address:"
        Me.Label23.Top = 0.777!
        Me.Label23.Width = 0.958!
        '
        'Label24
        '
        Me.Label24.Height = 0.2604167!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 5.536!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label24.Tag = "DetachedLabel"
        Me.Label24.Text = "Telephone:"
        Me.Label24.Top = 0.775!
        Me.Label24.Width = 0.885!
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = False
        Me.TextBox18.DataField = "PhysicianNumber"
        Me.TextBox18.Height = 0.2610001!
        Me.TextBox18.Left = 6.421001!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "PhysicianNumber"
        Me.TextBox18.Top = 0.7763334!
        Me.TextBox18.Width = 1.506001!
        '
        'Line18
        '
        Me.Line18.Height = 0.0003330708!
        Me.Line18.Left = 6.421001!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 1.037334!
        Me.Line18.Width = 1.505999!
        Me.Line18.X1 = 6.421001!
        Me.Line18.X2 = 7.927!
        Me.Line18.Y1 = 1.037334!
        Me.Line18.Y2 = 1.037667!
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = False
        Me.TextBox19.DataField = "PhysicianAddress"
        Me.TextBox19.Height = 0.2610001!
        Me.TextBox19.Left = 1.061!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "PhysicianAddress"
        Me.TextBox19.Top = 0.775!
        Me.TextBox19.Width = 4.475!
        '
        'Line19
        '
        Me.Line19.Height = 0.001000047!
        Me.Line19.Left = 1.061!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 1.038!
        Me.Line19.Width = 4.481!
        Me.Line19.X1 = 1.061!
        Me.Line19.X2 = 5.542!
        Me.Line19.Y1 = 1.039!
        Me.Line19.Y2 = 1.038!
        '
        'Label25
        '
        Me.Label25.Height = 0.2604167!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.1030001!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label25.Tag = "DetachedLabel"
        Me.Label25.Text = "Dentist Name:"
        Me.Label25.Top = 1.169!
        Me.Label25.Width = 1.333!
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = False
        Me.TextBox20.DataField = "DentistName"
        Me.TextBox20.Height = 0.2610001!
        Me.TextBox20.Left = 1.436!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "DentistName"
        Me.TextBox20.Top = 1.169!
        Me.TextBox20.Width = 6.500999!
        '
        'Line20
        '
        Me.Line20.Height = 0.0006659031!
        Me.Line20.Left = 1.436!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 1.429334!
        Me.Line20.Width = 6.501!
        Me.Line20.X1 = 1.436!
        Me.Line20.X2 = 7.937!
        Me.Line20.Y1 = 1.429334!
        Me.Line20.Y2 = 1.43!
        '
        'Label26
        '
        Me.Label26.Height = 0.2604167!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.1030001!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label26.Tag = "DetachedLabel"
        Me.Label26.Text = "Address:"
        Me.Label26.Top = 1.581!
        Me.Label26.Width = 0.958!
        '
        'Label27
        '
        Me.Label27.Height = 0.2604167!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 5.545999!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label27.Tag = "DetachedLabel"
        Me.Label27.Text = "Telephone:"
        Me.Label27.Top = 1.579!
        Me.Label27.Width = 0.885!
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = False
        Me.TextBox21.DataField = "DentistNumber"
        Me.TextBox21.Height = 0.2610001!
        Me.TextBox21.Left = 6.431001!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.OutputFormat = resources.GetString("TextBox21.OutputFormat")
        Me.TextBox21.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox21.Tag = ""
        Me.TextBox21.Text = "DentistNumber"
        Me.TextBox21.Top = 1.580333!
        Me.TextBox21.Width = 1.506001!
        '
        'Line21
        '
        Me.Line21.Height = 0.0003340244!
        Me.Line21.Left = 6.411001!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 1.837!
        Me.Line21.Width = 1.505999!
        Me.Line21.X1 = 6.411001!
        Me.Line21.X2 = 7.917!
        Me.Line21.Y1 = 1.837334!
        Me.Line21.Y2 = 1.837!
        '
        'Line22
        '
        Me.Line22.Height = 0.0!
        Me.Line22.Left = 1.071!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Tag = ""
        Me.Line22.Top = 1.837!
        Me.Line22.Width = 4.481002!
        Me.Line22.X1 = 1.071!
        Me.Line22.X2 = 5.552002!
        Me.Line22.Y1 = 1.837!
        Me.Line22.Y2 = 1.837!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.DataField = "ChildEmergencyContactID"
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Height = 0.0!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox22, Me.Label21, Me.Label22, Me.TextBox17, Me.Line17, Me.Label23, Me.Label24, Me.TextBox18, Me.Line18, Me.TextBox19, Me.Line19, Me.Label25, Me.TextBox20, Me.Line20, Me.Label26, Me.Label27, Me.TextBox21, Me.Line21, Me.Line22})
        Me.GroupFooter2.Height = 1.841417!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Label28
        '
        Me.Label28.Height = 0.2604167!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 4.378!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label28.Tag = "DetachedLabel"
        Me.Label28.Text = "Last Name:"
        Me.Label28.Top = 1.394!
        Me.Label28.Width = 0.9419994!
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = False
        Me.TextBox23.DataField = "PrimaryParentFirstName"
        Me.TextBox23.Height = 0.2610001!
        Me.TextBox23.Left = 2.042!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox23.Tag = ""
        Me.TextBox23.Text = "PrimaryParentName"
        Me.TextBox23.Top = 1.393!
        Me.TextBox23.Width = 2.263!
        '
        'Line23
        '
        Me.Line23.Height = 0.00033319!
        Me.Line23.Left = 2.052001!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Tag = ""
        Me.Line23.Top = 1.654!
        Me.Line23.Width = 2.253!
        Me.Line23.X1 = 2.052001!
        Me.Line23.X2 = 4.305!
        Me.Line23.Y1 = 1.654333!
        Me.Line23.Y2 = 1.654!
        '
        'Label9
        '
        Me.Label9.Height = 0.2604167!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.035!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label9.Tag = "DetachedLabel"
        Me.Label9.Text = "Secondary Parent First Name:"
        Me.Label9.Top = 2.177!
        Me.Label9.Width = 2.266!
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = False
        Me.TextBox7.DataField = "SecondaryParentLastName"
        Me.TextBox7.Height = 0.2610001!
        Me.TextBox7.Left = 5.39!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "SecondaryParentLastName"
        Me.TextBox7.Top = 2.176667!
        Me.TextBox7.Width = 2.426!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 5.400001!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 2.438!
        Me.Line7.Width = 2.415999!
        Me.Line7.X1 = 5.400001!
        Me.Line7.X2 = 7.816!
        Me.Line7.Y1 = 2.438!
        Me.Line7.Y2 = 2.438!
        '
        'Label29
        '
        Me.Label29.Height = 0.2604167!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 4.413!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label29.Tag = "DetachedLabel"
        Me.Label29.Text = "Last Name:"
        Me.Label29.Top = 2.177!
        Me.Label29.Width = 0.9419993!
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = False
        Me.TextBox24.DataField = "SecondaryParentFirstName"
        Me.TextBox24.Height = 0.2610001!
        Me.TextBox24.Left = 2.223!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.TextBox24.Tag = ""
        Me.TextBox24.Text = "SecondaryParentFirstName"
        Me.TextBox24.Top = 2.176!
        Me.TextBox24.Width = 2.19!
        '
        'Line24
        '
        Me.Line24.Height = 0.0003333092!
        Me.Line24.Left = 2.160001!
        Me.Line24.LineWeight = 1.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Tag = ""
        Me.Line24.Top = 2.437!
        Me.Line24.Width = 2.252999!
        Me.Line24.X1 = 2.160001!
        Me.Line24.X2 = 4.413!
        Me.Line24.Y1 = 2.437333!
        Me.Line24.Y2 = 2.437!
        '
        'ChildEmergencyContactReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREREP" &
    "ORTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptChildEmergencyContact]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.04675!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" &
            "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
