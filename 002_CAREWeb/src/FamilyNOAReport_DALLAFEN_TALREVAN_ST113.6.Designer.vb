Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVAN_ST113))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        '
        'Label305
        '
        Me.Label305.Height = 0.1666667!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 2.885667!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
            "text-align: left"
        Me.Label305.Tag = ""
        Me.Label305.Text = "or more"
        Me.Label305.Top = 7.072917!
        Me.Label305.Width = 0.40625!
        '
        'Label306
        '
        Me.Label306.Height = 0.25!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.04191665!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
            "text-align: left"
        Me.Label306.Tag = ""
        Me.Label306.Text = "years old, which is over the age we can pay for and he/she is not disabled or unde" &
            "r court supervision."
        Me.Label306.Top = 7.239583!
        Me.Label306.Width = 3.489583!
        '
        'Line326
        '
        Me.Line326.Height = 0.0!
        Me.Line326.Left = 1.12525!
        Me.Line326.LineWeight = 0.0!
        Me.Line326.Name = "Line326"
        Me.Line326.Tag = ""
        Me.Line326.Top = 6.759916!
        Me.Line326.Width = 1.84375!
        Me.Line326.X1 = 1.12525!
        Me.Line326.X2 = 2.969!
        Me.Line326.Y1 = 6.759916!
        Me.Line326.Y2 = 6.759916!
        '
        'Line327
        '
        Me.Line327.Height = 0.0!
        Me.Line327.Left = 0.8029166!
        Me.Line327.LineWeight = 0.0!
        Me.Line327.Name = "Line327"
        Me.Line327.Tag = ""
        Me.Line327.Top = 7.182583!
        Me.Line327.Width = 1.6875!
        Me.Line327.X1 = 0.8029166!
        Me.Line327.X2 = 2.490417!
        Me.Line327.Y1 = 7.182583!
        Me.Line327.Y2 = 7.182583!
        '
        'Line328
        '
        Me.Line328.Height = 0.0!
        Me.Line328.Left = 2.646083!
        Me.Line328.LineWeight = 0.0!
        Me.Line328.Name = "Line328"
        Me.Line328.Tag = ""
        Me.Line328.Top = 7.182583!
        Me.Line328.Width = 0.25!
        Me.Line328.X1 = 2.646083!
        Me.Line328.X2 = 2.896083!
        Me.Line328.Y1 = 7.182583!
        Me.Line328.Y2 = 7.182583!
        '
        'Line329
        '
        Me.Line329.Height = 0.0!
        Me.Line329.Left = 0.54075!
        Me.Line329.LineWeight = 0.0!
        Me.Line329.Name = "Line329"
        Me.Line329.Tag = ""
        Me.Line329.Top = 7.775917!
        Me.Line329.Width = 0.666666!
        Me.Line329.X1 = 0.54075!
        Me.Line329.X2 = 1.207416!
        Me.Line329.Y1 = 7.775917!
        Me.Line329.Y2 = 7.775917!
        '
        'Line330
        '
        Me.Line330.Height = 0.0!
        Me.Line330.Left = 0.4178334!
        Me.Line330.LineWeight = 0.0!
        Me.Line330.Name = "Line330"
        Me.Line330.Tag = ""
        Me.Line330.Top = 7.932583!
        Me.Line330.Width = 2.291667!
        Me.Line330.X1 = 0.4178334!
        Me.Line330.X2 = 2.7095!
        Me.Line330.Y1 = 7.932583!
        Me.Line330.Y2 = 7.932583!
        '
        'Line331
        '
        Me.Line331.Height = 0.0!
        Me.Line331.Left = 0.7818333!
        Me.Line331.LineWeight = 0.0!
        Me.Line331.Name = "Line331"
        Me.Line331.Tag = ""
        Me.Line331.Top = 8.11825!
        Me.Line331.Width = 1.010417!
        Me.Line331.X1 = 0.7818333!
        Me.Line331.X2 = 1.79225!
        Me.Line331.Y1 = 8.11825!
        Me.Line331.Y2 = 8.11825!
        '
        'Label264
        '
        Me.Label264.Height = 0.2083333!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 0.04191665!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
            ""
        Me.Label264.Tag = ""
        Me.Label264.Text = "(ADDRESSEE)"
        Me.Label264.Top = 1.78125!
        Me.Label264.Width = 1.083333!
        '
        'Line265
        '
        Me.Line265.Height = 0.208333!
        Me.Line265.Left = 0.08358331!
        Me.Line265.LineWeight = 0.0!
        Me.Line265.Name = "Line265"
        Me.Line265.Tag = ""
        Me.Line265.Top = 2.15625!
        Me.Line265.Width = 0.0!
        Me.Line265.X1 = 0.08358331!
        Me.Line265.X2 = 0.08358331!
        Me.Line265.Y1 = 2.15625!
        Me.Line265.Y2 = 2.364583!
        '
        'Line266
        '
        Me.Line266.Height = 0.0!
        Me.Line266.Left = 0.08358331!
        Me.Line266.LineWeight = 0.0!
        Me.Line266.Name = "Line266"
        Me.Line266.Tag = ""
        Me.Line266.Top = 2.15625!
        Me.Line266.Width = 0.2916667!
        Me.Line266.X1 = 0.08358331!
        Me.Line266.X2 = 0.37525!
        Me.Line266.Y1 = 2.15625!
        Me.Line266.Y2 = 2.15625!
        '
        'Line267
        '
        Me.Line267.Height = 0.208334!
        Me.Line267.Left = 0.08358331!
        Me.Line267.LineWeight = 0.0!
        Me.Line267.Name = "Line267"
        Me.Line267.Tag = ""
        Me.Line267.Top = 2.614583!
        Me.Line267.Width = 0.0!
        Me.Line267.X1 = 0.08358331!
        Me.Line267.X2 = 0.08358331!
        Me.Line267.Y1 = 2.614583!
        Me.Line267.Y2 = 2.822917!
        '
        'Line268
        '
        Me.Line268.Height = 0.0!
        Me.Line268.Left = 0.08358331!
        Me.Line268.LineWeight = 0.0!
        Me.Line268.Name = "Line268"
        Me.Line268.Tag = ""
        Me.Line268.Top = 2.822917!
        Me.Line268.Width = 0.2916667!
        Me.Line268.X1 = 0.08358331!
        Me.Line268.X2 = 0.37525!
        Me.Line268.Y1 = 2.822917!
        Me.Line268.Y2 = 2.822917!
        '
        'Line269
        '
        Me.Line269.Height = 0.208334!
        Me.Line269.Left = 3.083583!
        Me.Line269.LineWeight = 0.0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 2.614583!
        Me.Line269.Width = 0.0!
        Me.Line269.X1 = 3.083583!
        Me.Line269.X2 = 3.083583!
        Me.Line269.Y1 = 2.614583!
        Me.Line269.Y2 = 2.822917!
        '
        'Line270
        '
        Me.Line270.Height = 0.0!
        Me.Line270.Left = 2.791917!
        Me.Line270.LineWeight = 0.0!
        Me.Line270.Name = "Line270"
        Me.Line270.Tag = ""
        Me.Line270.Top = 2.822917!
        Me.Line270.Width = 0.291666!
        Me.Line270.X1 = 2.791917!
        Me.Line270.X2 = 3.083583!
        Me.Line270.Y1 = 2.822917!
        Me.Line270.Y2 = 2.822917!
        '
        'Line271
        '
        Me.Line271.Height = 0.208333!
        Me.Line271.Left = 3.083583!
        Me.Line271.LineWeight = 0.0!
        Me.Line271.Name = "Line271"
        Me.Line271.Tag = ""
        Me.Line271.Top = 2.15625!
        Me.Line271.Width = 0.0!
        Me.Line271.X1 = 3.083583!
        Me.Line271.X2 = 3.083583!
        Me.Line271.Y1 = 2.15625!
        Me.Line271.Y2 = 2.364583!
        '
        'Line272
        '
        Me.Line272.Height = 0.0!
        Me.Line272.Left = 2.791917!
        Me.Line272.LineWeight = 0.0!
        Me.Line272.Name = "Line272"
        Me.Line272.Tag = ""
        Me.Line272.Top = 2.15625!
        Me.Line272.Width = 0.291666!
        Me.Line272.X1 = 2.791917!
        Me.Line272.X2 = 3.083583!
        Me.Line272.Y1 = 2.15625!
        Me.Line272.Y2 = 2.15625!
        '
        'Text281
        '
        Me.Text281.CanGrow = False
        Me.Text281.DataField = "FamilyName"
        Me.Text281.Height = 0.1666667!
        Me.Text281.Left = 0.2085832!
        Me.Text281.Name = "Text281"
        Me.Text281.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
            "align: left"
        Me.Text281.Tag = ""
        Me.Text281.Text = "FamilyName"
        Me.Text281.Top = 2.197917!
        Me.Text281.Width = 2.833333!
        '
        'Text282
        '
        Me.Text282.CanGrow = False
        Me.Text282.DataField = "StreetAddress"
        Me.Text282.Height = 0.1666667!
        Me.Text282.Left = 0.2085832!
        Me.Text282.Name = "Text282"
        Me.Text282.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
            "align: left"
        Me.Text282.Tag = ""
        Me.Text282.Text = "StreetAddress"
        Me.Text282.Top = 2.40625!
        Me.Text282.Width = 2.833333!
        '
        'Text283
        '
        Me.Text283.CanGrow = False
        Me.Text283.DataField = "FamilyCityStateZipCode"
        Me.Text283.Height = 0.1666667!
        Me.Text283.Left = 0.2085832!
        Me.Text283.Name = "Text283"
        Me.Text283.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
            "align: left"
        Me.Text283.Tag = ""
        Me.Text283.Text = "=([CityState]) & "" "" & (FormatField([ZipCode],""ZipCode""))"
        Me.Text283.Top = 2.614583!
        Me.Text283.Width = 2.833333!
        '
        'txtNOAText
        '
        Me.txtNOAText.CanGrow = False
        Me.txtNOAText.DataField = "NOAText"
        Me.txtNOAText.Height = 6.08325!
        Me.txtNOAText.Left = 4.135666!
        Me.txtNOAText.Name = "txtNOAText"
        Me.txtNOAText.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text-" &
            "align: left; ddo-char-set: 1"
        Me.txtNOAText.Tag = ""
        Me.txtNOAText.Text = "=UCase([NOAText])"
        Me.txtNOAText.Top = 3.416667!
        Me.txtNOAText.Width = 3.322917!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "WelfareToWorkSanctioned"
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 0.06274997!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = ""
        Me.CheckBox10.Top = 4.567916!
        Me.CheckBox10.Width = 0.1806!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "WelfareToWorkNonCompliance"
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 0.06274997!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = ""
        Me.CheckBox12.Top = 5.187917!
        Me.CheckBox12.Width = 0.1806!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "CalWORKsEnded"
        Me.CheckBox16.Height = 0.1667!
        Me.CheckBox16.Left = 0.06274997!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = ""
        Me.CheckBox16.Top = 5.817916!
        Me.CheckBox16.Width = 0.1806!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "NoInformation"
        Me.CheckBox17.Height = 0.1667!
        Me.CheckBox17.Left = 0.06274997!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = ""
        Me.CheckBox17.Top = 6.147916!
        Me.CheckBox17.Width = 0.1806!
        '
        'CheckBox18
        '
        Me.CheckBox18.DataField = "Moved"
        Me.CheckBox18.Height = 0.1667!
        Me.CheckBox18.Left = 0.06274997!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = ""
        Me.CheckBox18.Top = 6.647916!
        Me.CheckBox18.Width = 0.1806!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "StopPayment"
        Me.CheckBox15.Height = 0.1667!
        Me.CheckBox15.Left = 0.06274997!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = ""
        Me.CheckBox15.Top = 6.857916!
        Me.CheckBox15.Width = 0.1806!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "OverAgeLimit"
        Me.CheckBox14.Height = 0.1667!
        Me.CheckBox14.Left = 0.06274997!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = ""
        Me.CheckBox14.Top = 7.067916!
        Me.CheckBox14.Width = 0.1806!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "RequestAnotherAgency"
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 0.06224997!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = ""
        Me.CheckBox13.Top = 7.494916!
        Me.CheckBox13.Width = 0.1806!
        '
        'CheckBox19
        '
        Me.CheckBox19.DataField = "Other"
        Me.CheckBox19.Height = 0.1667!
        Me.CheckBox19.Left = 0.06224997!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = ""
        Me.CheckBox19.Top = 8.145916!
        Me.CheckBox19.Width = 0.1806!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'FamilyNOAReport_DALLAFEN_TALREVAN_ST113
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVAN_ST113]"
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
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
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOADate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).EndInit()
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

    End Sub

End Class
