Partial Public Class ImmunizationRecordReport
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImmunizationRecordReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.Label96.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label96.Tag = ""
        Me.Label96.Text = ""
        Me.Label96.Top = 5.132!
        Me.Label96.Width = 0.823!
        '
        'Label97
        '
        Me.Label97.DataField = "ReqMetDateKtoTwelve"
        Me.Label97.Height = 0.6519998!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 9.468!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label97.Tag = ""
        Me.Label97.Text = ""
        Me.Label97.Top = 5.447!
        Me.Label97.Width = 0.823!
        '
        'Label98
        '
        Me.Label98.DataField = "ReqMetDateSeventhGrade"
        Me.Label98.Height = 0.5029997!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 9.468!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label98.Tag = ""
        Me.Label98.Text = ""
        Me.Label98.Top = 6.219!
        Me.Label98.Width = 0.823!
        '
        'Label94
        '
        Me.Label94.Height = 0.1350001!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 2.854!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label94.Tag = ""
        Me.Label94.Text = "DATE EACH DOSE WAS GIVEN"
        Me.Label94.Top = 1.416!
        Me.Label94.Width = 2.614!
        '
        'Label51
        '
        Me.Label51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Height = 0.4975831!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 6.062!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label51.Tag = ""
        Me.Label51.Text = "5th"
        Me.Label51.Top = 1.614!
        Me.Label51.Width = 0.9710002!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 6.073!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.8!
        Me.Line1.Width = 1.0!
        Me.Line1.X1 = 6.073!
        Me.Line1.X2 = 7.073!
        Me.Line1.Y1 = 1.8!
        Me.Line1.Y2 = 1.8!
        '
        'Label43
        '
        Me.Label43.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Height = 0.3125!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label43.Tag = ""
        Me.Label43.Text = " Hib"
        Me.Label43.Top = 2.9905!
        Me.Label43.Width = 2.152!
        '
        'Label44
        '
        Me.Label44.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Height = 0.3960004!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Tdap –"
        Me.Label44.Top = 3.928!
        Me.Label44.Width = 2.152!
        '
        'Line17
        '
        Me.Line17.Height = 2.21!
        Me.Line17.Left = 5.158!
        Me.Line17.LineWeight = 2.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 4.609!
        Me.Line17.Width = 0!
        Me.Line17.X1 = 5.158!
        Me.Line17.X2 = 5.158!
        Me.Line17.Y1 = 4.609!
        Me.Line17.Y2 = 6.819!
        '
        'Box530
        '
        Me.Box530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Height = 1.313!
        Me.Box530.Left = 0!
        Me.Box530.Name = "Box530"
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 0!
        Me.Box530.Width = 10.476!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "Polio3Age"
        Me.TextBox18.Height = 0.1450002!
        Me.TextBox18.Left = 4.416!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.TextBox18.Text = "Age"
        Me.TextBox18.Top = 1.938!
        Me.TextBox18.Width = 0.323!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "DTD3Age"
        Me.TextBox19.Height = 0.1450001!
        Me.TextBox19.Left = 4.416!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.TextBox19.Text = "Age"
        Me.TextBox19.Top = 2.436!
        Me.TextBox19.Width = 0.3229999!
        '
        'TextBox20
        '
        Me.TextBox20.DataField = "DTD4Age"
        Me.TextBox20.Height = 0.1450001!
        Me.TextBox20.Left = 5.358!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.OutputFormat = resources.GetString("TextBox20.OutputFormat")
        Me.TextBox20.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.TextBox20.Text = "Age"
        Me.TextBox20.Top = 2.436!
        Me.TextBox20.Width = 0.3229999!
        '
        'TextBox21
        '
        Me.TextBox21.DataField = "MMR1Age"
        Me.TextBox21.Height = 0.1450001!
        Me.TextBox21.Left = 2.403!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.OutputFormat = resources.GetString("TextBox21.OutputFormat")
        Me.TextBox21.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.TextBox21.Text = "Age"
        Me.TextBox21.Top = 2.823!
        Me.TextBox21.Width = 0.3229999!
        '
        'TextBox22
        '
        Me.TextBox22.DataField = "DTD6Age"
        Me.TextBox22.Height = 0.1450001!
        Me.TextBox22.Left = 2.351!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.OutputFormat = resources.GetString("TextBox22.OutputFormat")
        Me.TextBox22.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.TextBox22.Text = "Age"
        Me.TextBox22.Top = 4.095!
        Me.TextBox22.Width = 0.3229999!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'RecordHeader
        '
        Me.RecordHeader.CanGrow = False
        Me.RecordHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label3, Me.Label6, Me.Label29, Me.Label32})
        Me.RecordHeader.Height = 0.6552501!
        Me.RecordHeader.Name = "RecordHeader"
        '
        'Label2
        '
        Me.Label2.Height = 0.271!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "CALIFORNIA PRE-KINDERGARTEN AND SCHOOL IMMUNIZATION RECORD "
        Me.Label2.Top = 0.177!
        Me.Label2.Width = 9.976001!
        '
        'Label3
        '
        Me.Label3.Height = 0.177!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Pre-kindergarten facility and school staff must record the required vaccine dose in" &
    "formation and status of requirements for each pupil."
        Me.Label3.Top = 0.448!
        Me.Label3.Width = 10.02!
        '
        'Label6
        '
        Me.Label6.Height = 0.1770001!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 8.707001!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 9pt; font-style: italic; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = "See reverse side for guidance."
        Me.Label6.Top = 0.4480001!
        Me.Label6.Width = 1.781!
        '
        'Label29
        '
        Me.Label29.Height = 0.1770001!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label29.Tag = ""
        Me.Label29.Text = "State of California—Health and Human Services Agency"
        Me.Label29.Top = 0!
        Me.Label29.Width = 3.958!
        '
        'Label32
        '
        Me.Label32.Height = 0.1770001!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 5.791!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-se" &
    "t: 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "  California Department of Public Health "
        Me.Label32.Top = 0!
        Me.Label32.Width = 4.646!
        '
        'RecordFooter
        '
        Me.RecordFooter.Height = 0!
        Me.RecordFooter.Name = "RecordFooter"
        Me.RecordFooter.Visible = False
        '
        'InstructionsHeader
        '
        Me.InstructionsHeader.Height = 0!
        Me.InstructionsHeader.Name = "InstructionsHeader"
        Me.InstructionsHeader.Visible = False
        '
        'InstructionsFooter
        '
        Me.InstructionsFooter.CanGrow = False
        Me.InstructionsFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label28, Me.Label33, Me.Label1, Me.Label7, Me.Label8, Me.Label12, Me.Label14, Me.Label15, Me.Label18, Me.Label20, Me.Label22, Me.Label24, Me.Label26, Me.Label30, Me.Label35, Me.Label31, Me.Label37})
        Me.InstructionsFooter.Height = 7.730502!
        Me.InstructionsFooter.KeepTogether = True
        Me.InstructionsFooter.Name = "InstructionsFooter"
        '
        'Label28
        '
        Me.Label28.Height = 0.489!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 4.829!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label28.Tag = ""
        Me.Label28.Text = resources.GetString("Label28.Text")
        Me.Label28.Top = 4.661!
        Me.Label28.Width = 5.689001!
        '
        'Label33
        '
        Me.Label33.Height = 0.196!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 4.829!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Transferring from your school:"
        Me.Label33.Top = 4.661!
        Me.Label33.Width = 2.082!
        '
        'Label1
        '
        Me.Label1.Height = 0.2604!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "GUIDANCE FOR COMPLETING FORM CDPH 286"
        Me.Label1.Top = 0.156!
        Me.Label1.Width = 10.326!
        '
        'Label7
        '
        Me.Label7.Height = 6.918!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.0881!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.Top = 0.51!
        Me.Label7.Width = 4.7189!
        '
        'Label8
        '
        Me.Label8.Height = 2.23!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.85!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.Top = 0.5100001!
        Me.Label8.Width = 5.607002!
        '
        'Label12
        '
        Me.Label12.Height = 0.1551665!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.103001!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = "• IEP: "
        Me.Label12.Top = 1.005!
        Me.Label12.Width = 0.5185833!
        '
        'Label14
        '
        Me.Label14.Height = 0.1551665!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 5.094!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = "• IND: "
        Me.Label14.Top = 1.313!
        Me.Label14.Width = 0.5185832!
        '
        'Label15
        '
        Me.Label15.Height = 0.1551665!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 5.103001!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label15.Tag = ""
        Me.Label15.Text = "• Home: "
        Me.Label15.Top = 1.635!
        Me.Label15.Width = 0.6249989!
        '
        'Label18
        '
        Me.Label18.Height = 0.227!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 5.082!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "• PBE (pre-2016): "
        Me.Label18.Top = 1.956!
        Me.Label18.Width = 1.433!
        '
        'Label20
        '
        Me.Label20.Height = 0.3539999!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 4.835001!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Maintain a roster of all pupils who are unimmunized for immediate identification " &
    "in case of disease outbreak or exposure in the community."
        Me.Label20.Top = 2.74!
        Me.Label20.Width = 5.658901!
        '
        'Label22
        '
        Me.Label22.Height = 0.2808331!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.037!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 10pt; font-style: normal; font-weight: normal; text-alig" &
    "n: center; ddo-char-set: 1"
        Me.Label22.Tag = ""
        Me.Label22.Text = "CDPH 286 (1/19)"
        Me.Label22.Top = 7.491!
        Me.Label22.Width = 1.755!
        '
        'Label24
        '
        Me.Label24.Height = 0.167!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 4.823!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label24.Tag = ""
        Me.Label24.Text = "TRANSFER PUPILS"
        Me.Label24.Top = 3.156!
        Me.Label24.Width = 5.670901!
        '
        'Label26
        '
        Me.Label26.Height = 1.178!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 4.829!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label26.Tag = ""
        Me.Label26.Text = resources.GetString("Label26.Text")
        Me.Label26.Top = 3.401!
        Me.Label26.Width = 5.704!
        '
        'Label30
        '
        Me.Label30.Height = 0.6509984!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 4.85!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label30.Tag = ""
        Me.Label30.Text = resources.GetString("Label30.Text")
        Me.Label30.Top = 5.223!
        Me.Label30.Width = 5.689001!
        '
        'Label35
        '
        Me.Label35.Height = 0.196!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 4.835001!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Transferring from a school in-state or another state:"
        Me.Label35.Top = 3.401!
        Me.Label35.Width = 3.654!
        '
        'Label31
        '
        Me.Label31.Height = 1.188999!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 4.844!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label31.Tag = ""
        Me.Label31.Text = resources.GetString("Label31.Text")
        Me.Label31.Top = 5.936002!
        Me.Label31.Width = 5.689001!
        '
        'Label37
        '
        Me.Label37.Height = 0.196!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 4.829!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Foster children:"
        Me.Label37.Top = 5.936!
        Me.Label37.Width = 3.781001!
        '
        'LastNameHeader
        '
        Me.LastNameHeader.DataField = "LastName"
        Me.LastNameHeader.Height = 0!
        Me.LastNameHeader.Name = "LastNameHeader"
        '
        'LastNameFooter
        '
        Me.LastNameFooter.Height = 0!
        Me.LastNameFooter.Name = "LastNameFooter"
        '
        'FirstNameHeader
        '
        Me.FirstNameHeader.DataField = "FirstName"
        Me.FirstNameHeader.Height = 0!
        Me.FirstNameHeader.Name = "FirstNameHeader"
        '
        'FirstNameFooter
        '
        Me.FirstNameFooter.Height = 0!
        Me.FirstNameFooter.Name = "FirstNameFooter"
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        Me.ChildIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'ImmunizationRecordReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\JSample\Documents\CARERepo" &
    "rts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptImmunizationRecord]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.15!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0.15!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.539!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.LastNameHeader)
        Me.Sections.Add(Me.FirstNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.InstructionsHeader)
        Me.Sections.Add(Me.RecordHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.RecordFooter)
        Me.Sections.Add(Me.InstructionsFooter)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.FirstNameFooter)
        Me.Sections.Add(Me.LastNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.CheckBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStudentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text245, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text240, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text226, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text244, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text235, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text238, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text236, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text239, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text233, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text237, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text260, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
