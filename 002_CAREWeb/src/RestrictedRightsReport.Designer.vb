<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RestrictedRightsReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports 11 Designer
    'It can be modified using the ActiveReports 11 Designer.
    'Do not modify it using the code editor.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub


    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim oleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RestrictedRightsReport))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.chkCPS = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1})
        Me.PageHeader1.Height = 0.4895833!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Label1
        '
        Me.Label1.Height = 0.4270833!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.02099991!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Restricted Rights Report"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 5.448!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.458!
        Me.Line1.Width = 10.635!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.635!
        Me.Line1.Y1 = 0.458!
        Me.Line1.Y2 = 0.458!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.chkCPS, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.TextBox9, Me.TextBox11, Me.TextBox12, Me.TextBox14})
        Me.Detail1.Height = 0.2701666!
        Me.Detail1.Name = "Detail1"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "UserName"
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 1.344!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal" &
    "; text-align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inheri" &
    "t"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "UserName"
        Me.TextBox1.Top = 2.980232E-08!
        Me.TextBox1.Width = 1.469!
        '
        'chkCPS
        '
        Me.chkCPS.DataField = "CanView"
        Me.chkCPS.Height = 0.145!
        Me.chkCPS.Left = 8.599!
        Me.chkCPS.Name = "chkCPS"
        Me.chkCPS.Style = ""
        Me.chkCPS.Text = ""
        Me.chkCPS.Top = 0!
        Me.chkCPS.Width = 0.1349997!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "CanAdd"
        Me.CheckBox1.Height = 0.145!
        Me.CheckBox1.Left = 9.166!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 0!
        Me.CheckBox1.Width = 0.1349997!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "CanEdit"
        Me.CheckBox2.Height = 0.145!
        Me.CheckBox2.Left = 9.715!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 0!
        Me.CheckBox2.Width = 0.1349997!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "CanDelete"
        Me.CheckBox3.Height = 0.145!
        Me.CheckBox3.Left = 10.313!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 0!
        Me.CheckBox3.Width = 0.1349997!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "GroupName"
        Me.TextBox9.Height = 0.2083333!
        Me.TextBox9.Left = 0!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal" &
    "; text-align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inheri" &
    "t"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "GroupName"
        Me.TextBox9.Top = -1.776357E-15!
        Me.TextBox9.Width = 1.157!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "Description"
        Me.TextBox11.Height = 0.2083333!
        Me.TextBox11.Left = 6.093!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal" &
    "; text-align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inheri" &
    "t"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "Description"
        Me.TextBox11.Top = 0.01099997!
        Me.TextBox11.Width = 2.104!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "Name"
        Me.TextBox12.Height = 0.2083333!
        Me.TextBox12.Left = 3.794!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal" &
    "; text-align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inheri" &
    "t"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "ObjectName"
        Me.TextBox12.Top = 0.0!
        Me.TextBox12.Width = 2.223!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "ID"
        Me.TextBox14.Height = 0.2083333!
        Me.TextBox14.Left = 3.104!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal" &
    "; text-align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inheri" &
    "t"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "ObjectID"
        Me.TextBox14.Top = 0.0!
        Me.TextBox14.Width = 0.6160002!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2, Me.Label33})
        Me.PageFooter1.Height = 0.333!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.0!
        Me.Line32.Width = 10.635!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 10.635!
        Me.Line32.Y1 = 0.0!
        Me.Line32.Y2 = 0.0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.02085018!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.0665!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 7.51!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.066!
        Me.ReportInfo2.Width = 3.125!
        '
        'Label33
        '
        Me.Label33.Height = 0.1667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 3.32285!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: center; text-decoration: none"
        Me.Label33.Tag = ""
        Me.Label33.Text = "CARE"
        Me.Label33.Top = 0.0665!
        Me.Label33.Width = 3.146001!
        '
        'GroupHeader
        '
        Me.GroupHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox13, Me.TextBox4, Me.TextBox3, Me.TextBox10, Me.TextBox2, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.Line2, Me.Line3})
        Me.GroupHeader.Height = 0.4898334!
        Me.GroupHeader.Name = "GroupHeader"
        Me.GroupHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'TextBox13
        '
        Me.TextBox13.Height = 0.239!
        Me.TextBox13.Left = 3.104001!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "ID"
        Me.TextBox13.Top = 2.980232E-08!
        Me.TextBox13.Width = 0.6159998!
        '
        'TextBox4
        '
        Me.TextBox4.Height = 0.239!
        Me.TextBox4.Left = 0.03199995!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "Group Name"
        Me.TextBox4.Top = 2.980232E-08!
        Me.TextBox4.Width = 1.188!
        '
        'TextBox3
        '
        Me.TextBox3.Height = 0.239!
        Me.TextBox3.Left = 3.826!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "Name"
        Me.TextBox3.Top = 2.980232E-08!
        Me.TextBox3.Width = 2.223!
        '
        'TextBox10
        '
        Me.TextBox10.Height = 0.25!
        Me.TextBox10.Left = 6.125!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "Description"
        Me.TextBox10.Top = 0.011!
        Me.TextBox10.Width = 2.104!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.239!
        Me.TextBox2.Left = 1.376!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "User Name"
        Me.TextBox2.Top = 2.980232E-08!
        Me.TextBox2.Width = 1.572!
        '
        'TextBox5
        '
        Me.TextBox5.Height = 0.416!
        Me.TextBox5.Left = 8.432!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "Can " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "View"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.4530005!
        '
        'TextBox6
        '
        Me.TextBox6.Height = 0.405!
        Me.TextBox6.Left = 9.035001!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "Can " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Add"
        Me.TextBox6.Top = 0.011!
        Me.TextBox6.Width = 0.415!
        '
        'TextBox7
        '
        Me.TextBox7.Height = 0.416!
        Me.TextBox7.Left = 9.522!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "Can " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Edit"
        Me.TextBox7.Top = 0.0!
        Me.TextBox7.Width = 0.5080013!
        '
        'TextBox8
        '
        Me.TextBox8.Height = 0.416!
        Me.TextBox8.Left = 10.079!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "Can " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delete"
        Me.TextBox8.Top = 2.980232E-08!
        Me.TextBox8.Width = 0.5880003!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.03199995!
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 10.635!
        Me.Line2.X1 = 0.03199995!
        Me.Line2.X2 = 10.667!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.0!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.447!
        Me.Line3.Width = 10.635!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 10.635!
        Me.Line3.Y1 = 0.447!
        Me.Line3.Y2 = 0.447!
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0.0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'ReportHeader
        '
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'RestrictedRightsReport
        '
        Me.MasterReport = False
        oleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jsmith\Documents\CAREReport2000(" &
    "5.18p1).mdb"
        oleDBDataSource1.SQL = "Select * from [qrptVoucher]"
        Me.DataSource = oleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.3!
        Me.PageSettings.Margins.Left = 0.3!
        Me.PageSettings.Margins.Right = 0.3!
        Me.PageSettings.Margins.Top = 0.3!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.667!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: nor" &
            "mal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chkCPS As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
