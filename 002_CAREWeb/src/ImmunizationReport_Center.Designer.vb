<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class ImmunizationReport_Center
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ImmunizationReport_Center))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLine = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label14, Me.TextBox1, Me.Line17})
        Me.PageHeader.Height = 0.6562501!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildName, Me.txtLine, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.CheckBox6})
        Me.Detail.Height = 0.2133333!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label15})
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'Line19
        '
        Me.Line19.Height = 0.0003333092!
        Me.Line19.Left = 0!
        Me.Line19.LineColor = System.Drawing.Color.DarkGray
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0!
        Me.Line19.Width = 7.468!
        Me.Line19.X1 = 0!
        Me.Line19.X2 = 7.468!
        Me.Line19.Y1 = 0.0003333092!
        Me.Line19.Y2 = 0!
        '
        'Label14
        '
        Me.Label14.Height = 0.375!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.04166668!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "background-color: White; color: Black; font-size: 18pt; font-style: italic; font" &
    "-weight: bold; text-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "All Centers Immunization Report as of"
        Me.Label14.Top = 3.72529E-09!
        Me.Label14.Width = 4.958333!
        '
        'Line17
        '
        Me.Line17.Height = 3.72529E-09!
        Me.Line17.Left = 0!
        Me.Line17.LineColor = System.Drawing.Color.DarkGray
        Me.Line17.LineWeight = 8.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 0!
        Me.Line17.Visible = False
        Me.Line17.Width = 7.468!
        Me.Line17.X1 = 0!
        Me.Line17.X2 = 7.468!
        Me.Line17.Y1 = 3.72529E-09!
        Me.Line17.Y2 = 0!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox2, Me.Label2, Me.Line1, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Line4, Me.Line5, Me.Line2, Me.Line3, Me.Line19})
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0.5554167!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label16, Me.Label17, Me.Label18, Me.Line6, Me.TextBox9, Me.TextBox13, Me.TextBox14})
        Me.GroupFooter1.Height = 0.6889584!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1875!
        Me.txtChildName.Left = 0.333!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0!
        Me.txtChildName.Width = 1.577!
        '
        'txtLine
        '
        Me.txtLine.DataField = "DetailCounter"
        Me.txtLine.Height = 0.1875!
        Me.txtLine.Left = 0!
        Me.txtLine.Name = "txtLine"
        Me.txtLine.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.txtLine.Tag = ""
        Me.txtLine.Text = "=1"
        Me.txtLine.Top = 0!
        Me.txtLine.Width = 0.3333333!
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
        Me.ReportInfo2.Left = 3.624!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0!
        Me.ReportInfo2.Width = 3.125!
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 2.734366!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: no" &
    "rmal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.03925416!
        Me.Label15.Width = 1.3021!
        '
        'Label1
        '
        Me.Label1.Height = 0.25!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.042!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: White; color: Black; font-size: 12.75pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "(Missing Immunizations are marked with an ""X"")"
        Me.Label1.Top = 0.375!
        Me.Label1.Width = 4.958334!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "StartDate"
        Me.TextBox1.Height = 0.375!
        Me.TextBox1.Left = 4.625!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "color: Black; font-size: 18pt; font-style: italic; font-weight: bold; text-align:" &
    " left; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "StartDate"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 1.5!
        '
        'Label2
        '
        Me.Label2.Height = 0.25!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "background-color: White; color: Black; font-size: 12pt; font-style: italic; font" &
    "-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Center"
        Me.Label2.Top = 0!
        Me.Label2.Width = 0.58!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ProviderName"
        Me.TextBox2.Height = 0.25!
        Me.TextBox2.Left = 0.58!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 12pt; font-style: italic; font-weight: normal; text-alig" &
    "n: left; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Provider Name"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 6.920001!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.25!
        Me.Line1.Width = 7.468!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.468!
        Me.Line1.Y1 = 0.25!
        Me.Line1.Y2 = 0.25!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ChildID"
        Me.TextBox3.Height = 0.1875!
        Me.TextBox3.Left = 1.91!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "ChildID"
        Me.TextBox3.Top = 0.005!
        Me.TextBox3.Width = 0.6500001!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "BirthDate"
        Me.TextBox4.Height = 0.1875!
        Me.TextBox4.Left = 2.56!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "BirthDate"
        Me.TextBox4.Top = 0.005!
        Me.TextBox4.Width = 0.7839999!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "Age"
        Me.TextBox5.Height = 0.1875!
        Me.TextBox5.Left = 3.344!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "Age"
        Me.TextBox5.Top = 0!
        Me.TextBox5.Width = 0.3!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "HepatitusB"
        Me.TextBox6.Height = 0.1875!
        Me.TextBox6.Left = 5.744!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "HepatitusB"
        Me.TextBox6.Top = 0!
        Me.TextBox6.Width = 0.7599998!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "DTP"
        Me.TextBox7.Height = 0.1875!
        Me.TextBox7.Left = 4.544!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "DTP"
        Me.TextBox7.Top = 0.005!
        Me.TextBox7.Width = 0.4!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "ChickenPox"
        Me.TextBox8.Height = 0.1875!
        Me.TextBox8.Left = 6.5!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "ChickenPox"
        Me.TextBox8.Top = 0!
        Me.TextBox8.Width = 1.0!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "MMR"
        Me.TextBox10.Height = 0.1875!
        Me.TextBox10.Left = 4.944!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "MMR"
        Me.TextBox10.Top = 0!
        Me.TextBox10.Width = 0.4!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "Polio"
        Me.TextBox11.Height = 0.1875!
        Me.TextBox11.Left = 4.144!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "Polio"
        Me.TextBox11.Top = 0!
        Me.TextBox11.Width = 0.4!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "HIB"
        Me.TextBox12.Height = 0.1875!
        Me.TextBox12.Left = 5.344!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "HIB"
        Me.TextBox12.Top = 0!
        Me.TextBox12.Width = 0.4!
        '
        'Label3
        '
        Me.Label3.Height = 0.18!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: White; color: Black; font-size: 9pt; font-style: italic; font-w" &
    "eight: bold; text-align: center; ddo-char-set: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Child name"
        Me.Label3.Top = 0.311!
        Me.Label3.Width = 1.5!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "Waiver"
        Me.CheckBox6.Height = 0.145!
        Me.CheckBox6.Left = 3.847!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = "background-color: White"
        Me.CheckBox6.Text = ""
        Me.CheckBox6.Top = 0.005!
        Me.CheckBox6.Width = 0.1349998!
        '
        'Label4
        '
        Me.Label4.Height = 0.18!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.91!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "background-color: White; color: Black; font-size: 9pt; font-style: italic; font-w" &
    "eight: bold; text-align: left; ddo-char-set: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Child ID"
        Me.Label4.Top = 0.311!
        Me.Label4.Width = 0.65!
        '
        'Label5
        '
        Me.Label5.Height = 0.18!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.56!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "background-color: White; color: Black; font-size: 9pt; font-style: italic; font-w" &
    "eight: bold; text-align: left; ddo-char-set: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Birth Date"
        Me.Label5.Top = 0.311!
        Me.Label5.Width = 0.7840002!
        '
        'Label6
        '
        Me.Label6.Height = 0.18!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.344!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "background-color: White; color: Black; font-size: 9pt; font-style: italic; font-w" &
    "eight: bold; text-align: left; ddo-char-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Age"
        Me.Label6.Top = 0.311!
        Me.Label6.Width = 0.3!
        '
        'Label7
        '
        Me.Label7.Height = 0.18!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.682!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "background-color: White; color: Black; font-size: 9pt; font-style: italic; font-w" &
    "eight: bold; text-align: left; ddo-char-set: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Waiver"
        Me.Label7.Top = 0.311!
        Me.Label7.Width = 0.4620002!
        '
        'Label8
        '
        Me.Label8.Height = 0.18!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.144!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "background-color: White; color: Black; font-size: 9pt; font-style: italic; font-w" &
    "eight: bold; text-align: left; ddo-char-set: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Polio"
        Me.Label8.Top = 0.311!
        Me.Label8.Width = 0.3999999!
        '
        'Label9
        '
        Me.Label9.Height = 0.18!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.544!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "background-color: White; color: Black; font-size: 9pt; font-style: italic; font-w" &
    "eight: bold; text-align: left; ddo-char-set: 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "DTP"
        Me.Label9.Top = 0.311!
        Me.Label9.Width = 0.3999999!
        '
        'Label10
        '
        Me.Label10.Height = 0.18!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.944!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "background-color: White; color: Black; font-size: 9pt; font-style: italic; font-w" &
    "eight: bold; text-align: left; ddo-char-set: 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "MMR"
        Me.Label10.Top = 0.311!
        Me.Label10.Width = 0.3999999!
        '
        'Label11
        '
        Me.Label11.Height = 0.18!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.344!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "background-color: White; color: Black; font-size: 9pt; font-style: italic; font-w" &
    "eight: bold; text-align: left; ddo-char-set: 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "HIB"
        Me.Label11.Top = 0.311!
        Me.Label11.Width = 0.3999999!
        '
        'Label12
        '
        Me.Label12.Height = 0.18!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.744!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "background-color: White; color: Black; font-size: 9pt; font-style: italic; font-w" &
    "eight: bold; text-align: left; ddo-char-set: 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Hepatitus B"
        Me.Label12.Top = 0.311!
        Me.Label12.Width = 0.7600001!
        '
        'Label13
        '
        Me.Label13.Height = 0.18!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 6.5!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "background-color: White; color: Black; font-size: 9pt; font-style: italic; font-w" &
    "eight: bold; text-align: left; ddo-char-set: 1"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Chicken Pox"
        Me.Label13.Top = 0.311!
        Me.Label13.Width = 0.9099998!
        '
        'Line4
        '
        Me.Line4.Height = 1.788139E-07!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.522!
        Me.Line4.Width = 7.468!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 7.468!
        Me.Line4.Y1 = 0.522!
        Me.Line4.Y2 = 0.5220002!
        '
        'Line5
        '
        Me.Line5.Height = 1.490116E-07!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 2.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.4910001!
        Me.Line5.Width = 7.468!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 7.468!
        Me.Line5.Y1 = 0.4910001!
        Me.Line5.Y2 = 0.4910002!
        '
        'Line2
        '
        Me.Line2.Height = 8.940697E-08!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.3109999!
        Me.Line2.Width = 7.468!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 7.468!
        Me.Line2.Y1 = 0.3109999!
        Me.Line2.Y2 = 0.311!
        '
        'Line3
        '
        Me.Line3.Height = 8.940697E-08!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.28!
        Me.Line3.Width = 7.468!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 7.468!
        Me.Line3.Y1 = 0.28!
        Me.Line3.Y2 = 0.2800001!
        '
        'Label16
        '
        Me.Label16.Height = 0.18!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 1.5!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "background-color: White; color: Black; font-size: 9pt; font-style: italic; font-w" &
    "eight: bold; text-align: right; ddo-char-set: 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Total Children at this Center:"
        Me.Label16.Top = 0!
        Me.Label16.Width = 2.234!
        '
        'Label17
        '
        Me.Label17.Height = 0.18!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 1.5!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "background-color: White; color: Black; font-size: 9pt; font-style: italic; font-w" &
    "eight: bold; text-align: right; ddo-char-set: 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Total Waiver:"
        Me.Label17.Top = 0.479!
        Me.Label17.Width = 2.234!
        '
        'Label18
        '
        Me.Label18.Height = 0.18!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 1.5!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "background-color: White; color: Black; font-size: 9pt; font-style: italic; font-w" &
    "eight: bold; text-align: right; ddo-char-set: 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "Total Children under  3:"
        Me.Label18.Top = 0.23!
        Me.Label18.Width = 2.234!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 0!
        Me.Line6.LineColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0!
        Me.Line6.Width = 7.468!
        Me.Line6.X1 = 0!
        Me.Line6.X2 = 7.468!
        Me.Line6.Y1 = 0!
        Me.Line6.Y2 = 0!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "TotalChildren"
        Me.TextBox9.Height = 0.18!
        Me.TextBox9.Left = 3.847!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "TotalChildren"
        Me.TextBox9.Top = 0!
        Me.TextBox9.Width = 1.153!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "TotalChildrenUnder3"
        Me.TextBox13.Height = 0.18!
        Me.TextBox13.Left = 3.847!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "TotalChildrenUnder3"
        Me.TextBox13.Top = 0.23!
        Me.TextBox13.Width = 1.653!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "TotalWaiver"
        Me.TextBox14.Height = 0.2!
        Me.TextBox14.Left = 3.847!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Text = "TextBox14"
        Me.TextBox14.Top = 0.459!
        Me.TextBox14.Width = 1.653!
        '
        'ImmunizationReport_Center
        '
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.MasterReport = False
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.46875!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size:" &
            " 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLine As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
