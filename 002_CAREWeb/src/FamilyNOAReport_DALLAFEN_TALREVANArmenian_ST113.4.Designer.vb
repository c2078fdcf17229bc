Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST113))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "AgencyCityStateZip"
        Me.TextBox7.Top = 1.927083!
        Me.TextBox7.Width = 2.583333!
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "AgencyStreetAddress"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 4.816334!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "AgencyStreetAddress"
        Me.TextBox8.Top = 1.71875!
        Me.TextBox8.Width = 2.583333!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "AgencyExtension"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 4.816334!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "AgencyExtension"
        Me.TextBox9.Top = 1.510417!
        Me.TextBox9.Width = 0.625!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.DataField = "AgencyPhone"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 4.816334!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.TextBox10.Top = 1.25!
        Me.TextBox10.Width = 2.583333!
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = False
        Me.TextBox11.DataField = "AgencyName"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 5.003999!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "AgencyName"
        Me.TextBox11.Top = 1.041667!
        Me.TextBox11.Width = 2.395667!
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = False
        Me.TextBox12.DataField = "SpecialistName"
        Me.TextBox12.Height = 0.1666667!
        Me.TextBox12.Left = 5.285!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "SpecialistName"
        Me.TextBox12.Top = 0.625!
        Me.TextBox12.Width = 2.114667!
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = False
        Me.TextBox13.DataField = "CaseNumber"
        Me.TextBox13.Height = 0.1666667!
        Me.TextBox13.Left = 4.816334!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "CaseNumber"
        Me.TextBox13.Top = 0.4166665!
        Me.TextBox13.Width = 2.583333!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "FamilyName"
        Me.TextBox14.Height = 0.1666667!
        Me.TextBox14.Left = 4.816334!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "FamilyName"
        Me.TextBox14.Top = 0.2083333!
        Me.TextBox14.Width = 2.583333!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "NOADate"
        Me.TextBox15.Height = 0.1666667!
        Me.TextBox15.Left = 5.285!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "NOADate"
        Me.TextBox15.Top = 0.041!
        Me.TextBox15.Width = 2.114667!
        '
        'Label44
        '
        Me.Label44.Height = 0.1666667!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 3.983!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Ծանուցման ամսաթիվ:"
        Me.Label44.Top = 0.04200006!
        Me.Label44.Width = 1.281!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 5.285!
        Me.Line4.LineWeight = 0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.2080001!
        Me.Line4.Width = 2.156333!
        Me.Line4.X1 = 5.285!
        Me.Line4.X2 = 7.441333!
        Me.Line4.Y1 = 0.2080001!
        Me.Line4.Y2 = 0.2080001!
        '
        'Label46
        '
        Me.Label46.Height = 0.1666667!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 3.983!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label46.Tag = ""
        Me.Label46.Text = "Գործի անուն:"
        Me.Label46.Top = 0.2604165!
        Me.Label46.Width = 0.75!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 4.774666!
        Me.Line6.LineWeight = 0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.3854165!
        Me.Line6.Width = 2.666667!
        Me.Line6.X1 = 4.774666!
        Me.Line6.X2 = 7.441333!
        Me.Line6.Y1 = 0.3854165!
        Me.Line6.Y2 = 0.3854165!
        '
        'Label47
        '
        Me.Label47.Height = 0.1666667!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 3.983!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Գործի համար:"
        Me.Label47.Top = 0.46875!
        Me.Label47.Width = 0.75!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 4.774666!
        Me.Line8.LineWeight = 0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.59375!
        Me.Line8.Width = 2.666667!
        Me.Line8.X1 = 4.774666!
        Me.Line8.X2 = 7.441333!
        Me.Line8.Y1 = 0.59375!
        Me.Line8.Y2 = 0.59375!
        '
        'Label53
        '
        Me.Label53.Height = 0.1666667!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 4.003999!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label53.Tag = ""
        Me.Label53.Text = "Աշխատակազմի անուն:"
        Me.Label53.Top = 0.677!
        Me.Label53.Width = 1.281!
        '
        'Line10
        '
        Me.Line10.Height = 8.350611E-05!
        Me.Line10.Left = 5.285!
        Me.Line10.LineWeight = 0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 0.802!
        Me.Line10.Width = 2.156333!
        Me.Line10.X1 = 5.285!
        Me.Line10.X2 = 7.441333!
        Me.Line10.Y1 = 0.802!
        Me.Line10.Y2 = 0.8020835!
        '
        'Label54
        '
        Me.Label54.Height = 0.1666667!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 3.983!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Անձնակազմի ստորագրություն:"
        Me.Label54.Top = 0.8854165!
        Me.Label54.Width = 2.521!
        '
        'Line12
        '
        Me.Line12.Height = 0!
        Me.Line12.Left = 5.597999!
        Me.Line12.LineWeight = 0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 0.9900002!
        Me.Line12.Width = 1.843334!
        Me.Line12.X1 = 5.597999!
        Me.Line12.X2 = 7.441333!
        Me.Line12.Y1 = 0.9900002!
        Me.Line12.Y2 = 0.9900002!
        '
        'Label56
        '
        Me.Label56.Height = 0.1666667!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 3.983!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label56.Tag = ""
        Me.Label56.Text = "Գործակալություն: "
        Me.Label56.Top = 1.09375!
        Me.Label56.Width = 0.9790007!
        '
        'Line14
        '
        Me.Line14.Height = 0.0002499819!
        Me.Line14.Left = 5.003999!
        Me.Line14.LineWeight = 0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 1.21875!
        Me.Line14.Width = 2.437334!
        Me.Line14.X1 = 5.003999!
        Me.Line14.X2 = 7.441333!
        Me.Line14.Y1 = 1.219!
        Me.Line14.Y2 = 1.21875!
        '
        'Label57
        '
        Me.Label57.Height = 0.1666667!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 3.983!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label57.Tag = ""
        Me.Label57.Text = "Հեռախոս:"
        Me.Label57.Top = 1.302083!
        Me.Label57.Width = 0.75!
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 4.774666!
        Me.Line16.LineWeight = 0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 1.427083!
        Me.Line16.Width = 2.666667!
        Me.Line16.X1 = 4.774666!
        Me.Line16.X2 = 7.441333!
        Me.Line16.Y1 = 1.427083!
        Me.Line16.Y2 = 1.427083!
        '
        'Label64
        '
        Me.Label64.Height = 0.1666667!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 3.983!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label64.Tag = ""
        Me.Label64.Text = "Հասցե: "
        Me.Label64.Top = 1.71875!
        Me.Label64.Width = 0.75!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 4.774666!
        Me.Line18.LineWeight = 0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 1.885417!
        Me.Line18.Width = 2.666667!
        Me.Line18.X1 = 4.774666!
        Me.Line18.X2 = 7.441333!
        Me.Line18.Y1 = 1.885417!
        Me.Line18.Y2 = 1.885417!
        '
        'Label90
        '
        Me.Label90.Height = 0.1666667!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 3.983!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label90.Tag = ""
        Me.Label90.Text = "Ընդլայնում:"
        Me.Label90.Top = 1.510417!
        Me.Label90.Width = 0.75!
        '
        'Line19
        '
        Me.Line19.Height = 0!
        Me.Line19.Left = 4.774666!
        Me.Line19.LineWeight = 0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 1.677083!
        Me.Line19.Width = 2.666667!
        Me.Line19.X1 = 4.774666!
        Me.Line19.X2 = 7.441333!
        Me.Line19.Y1 = 1.677083!
        Me.Line19.Y2 = 1.677083!
        '
        'Line20
        '
        Me.Line20.Height = 0!
        Me.Line20.Left = 4.774666!
        Me.Line20.LineWeight = 0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 2.09375!
        Me.Line20.Width = 2.666667!
        Me.Line20.X1 = 4.774666!
        Me.Line20.X2 = 7.441333!
        Me.Line20.Y1 = 2.09375!
        Me.Line20.Y2 = 2.09375!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST113
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport2" &
    "000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVANArmenian_ST113]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.010417!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Header2)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.Footer2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Head" &
            "ing2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label308, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label310, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalLegalAidAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalLegalAidAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalLegalAidCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label275, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label287, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label291, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label293, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label296, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoInformationDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverAgeLimitChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOverAgeLimitChildAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForwardedDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForwardedAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label304, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOAText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label261, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label262, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
