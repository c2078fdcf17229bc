Partial Public Class ImmunizationRecordReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImmunizationRecordReport))
        '
        'Label34
        '
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label34.Tag = ""
        Me.Label34.Text = "ETHNICITY"
        Me.Label34.Top = 0.0!
        Me.Label34.Width = 0.8119998!
        '
        'CheckBox9
        '
        Me.CheckBox9.DataField = "IsHispanic"
        Me.CheckBox9.Height = 0.157!
        Me.CheckBox9.Left = 5.989!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = "font-size: 9pt; font-weight: normal; ddo-char-set: 1"
        Me.CheckBox9.Text = "Hispanic/Latino"
        Me.CheckBox9.Top = 0.2259999!
        Me.CheckBox9.Width = 1.771!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "IsNotHispanic"
        Me.CheckBox11.Height = 0.157!
        Me.CheckBox11.Left = 5.989!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = "font-size: 9pt; font-weight: normal; ddo-char-set: 1"
        Me.CheckBox11.Text = "Non-Hispanic/Non-Latino"
        Me.CheckBox11.Top = 0.4239998!
        Me.CheckBox11.Width = 1.771!
        '
        'Label36
        '
        Me.Label36.Height = 0.1666667!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 3.35!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label36.Tag = ""
        Me.Label36.Text = "BIRTHDATE (MONTH/DAY/YEAR)"
        Me.Label36.Top = 0.8079998!
        Me.Label36.Width = 2.378!
        '
        'Line9
        '
        Me.Line9.Height = 0.007000923!
        Me.Line9.Left = 3.35!
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 1.174!
        Me.Line9.Width = 2.378!
        Me.Line9.X1 = 3.35!
        Me.Line9.X2 = 5.728!
        Me.Line9.Y1 = 1.181001!
        Me.Line9.Y2 = 1.174!
        '
        'Label59
        '
        Me.Label59.Height = 0.1666667!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 3.359!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label59.Tag = ""
        Me.Label59.Text = "STATEWIDE STUDENT IDENTIFIER (SSID) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ___ ___ ___ ___ ___ ___ ___ ___ ___ _" &
    "__   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label59.Top = 0.004000001!
        Me.Label59.Width = 2.527!
        '
        'Line10
        '
        Me.Line10.Height = 5.066395E-07!
        Me.Line10.Left = 3.359!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 0.484!
        Me.Line10.Width = 2.465!
        Me.Line10.X1 = 3.359!
        Me.Line10.X2 = 5.824!
        Me.Line10.Y1 = 0.4840005!
        Me.Line10.Y2 = 0.484!
        '
        'Line482
        '
        Me.Line482.Height = 1.313!
        Me.Line482.Left = 5.886!
        Me.Line482.LineWeight = 0.0!
        Me.Line482.Name = "Line482"
        Me.Line482.Tag = ""
        Me.Line482.Top = 0.0!
        Me.Line482.Width = 0.0!
        Me.Line482.X1 = 5.886!
        Me.Line482.X2 = 5.886!
        Me.Line482.Y1 = 0.0!
        Me.Line482.Y2 = 1.313!
        '
        'Label60
        '
        Me.Label60.Height = 0.1666667!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.0!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label60.Tag = ""
        Me.Label60.Text = "NAME OF PARENT/GUARDIAN (LAST, FIRST)"
        Me.Label60.Top = 0.8039999!
        Me.Label60.Width = 3.117!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Height = 0.3125!
        Me.TextBox2.Left = 4.155!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 2.675666!
        Me.TextBox2.Width = 2.878!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Height = 0.3125!
        Me.TextBox3.Left = 4.154!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 3.612666!
        Me.TextBox3.Width = 2.879001!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Height = 0.3983345!
        Me.TextBox4.Left = 3.164!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = Nothing
        Me.TextBox4.Top = 3.925666!
        Me.TextBox4.Width = 3.869!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Height = 0.3125!
        Me.TextBox5.Left = 5.082!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = Nothing
        Me.TextBox5.Top = 3.299666!
        Me.TextBox5.Width = 1.951001!
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Height = 0.3125!
        Me.TextBox6.Left = 6.062001!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = Nothing
        Me.TextBox6.Top = 2.987666!
        Me.TextBox6.Width = 0.9709995!
        '
        'Label4
        '
        Me.Label4.Height = 0.21825!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.9770001!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "(Polio)"
        Me.Label4.Top = 1.865!
        Me.Label4.Width = 1.13!
        '
        'Label5
        '
        Me.Label5.Height = 0.1669583!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.9770001!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Age 0-6 years "
        Me.Label5.Top = 2.156!
        Me.Label5.Width = 1.052!
        '
        'Label9
        '
        Me.Label9.Height = 0.1669583!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.009000001!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Tdap / Td    –"
        Me.Label9.Top = 2.323!
        Me.Label9.Width = 0.8240001!
        '
        'Label10
        '
        Me.Label10.Height = 0.1670001!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.9770001!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = " Age 7+ years"
        Me.Label10.Top = 2.323!
        Me.Label10.Width = 1.094!
        '
        'Label13
        '
        Me.Label13.Height = 0.2083333!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.0!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "(Diphtheria, Tetanus, Pertussis)"
        Me.Label13.Top = 2.49!
        Me.Label13.Width = 2.071!
        '
        'Label19
        '
        Me.Label19.Height = 0.1670001!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.479!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label19.Tag = ""
        Me.Label19.Text = " 7th Grade"
        Me.Label19.Top = 3.928!
        Me.Label19.Width = 0.902!
        '
        'Label21
        '
        Me.Label21.Height = 0.2083333!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.0!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "(Tetanus, Diphtheria, Pertussis)"
        Me.Label21.Top = 4.095!
        Me.Label21.Width = 1.791667!
        '
        'Line252
        '
        Me.Line252.Height = 2.949!
        Me.Line252.Left = 7.8!
        Me.Line252.LineWeight = 2.0!
        Me.Line252.Name = "Line252"
        Me.Line252.Tag = ""
        Me.Line252.Top = 1.354!
        Me.Line252.Width = 0.0!
        Me.Line252.X1 = 7.8!
        Me.Line252.X2 = 7.8!
        Me.Line252.Y1 = 1.354!
        Me.Line252.Y2 = 4.303!
        '
        'Label25
        '
        Me.Label25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Height = 0.446!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 7.031!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Permanent" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Medical" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Exemption"
        Me.Label25.Top = 1.354!
        Me.Label25.Width = 0.7690001!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 7.031!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 2.678!
        Me.Line6.Width = 3.445!
        Me.Line6.X1 = 7.031!
        Me.Line6.X2 = 10.476!
        Me.Line6.Y1 = 2.678!
        Me.Line6.Y2 = 2.678!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 7.031!
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 2.991!
        Me.Line7.Width = 3.445!
        Me.Line7.X1 = 7.031!
        Me.Line7.X2 = 10.476!
        Me.Line7.Y1 = 2.991!
        Me.Line7.Y2 = 2.991!
        '
        'Line8
        '
        Me.Line8.Height = 9.536743E-07!
        Me.Line8.Left = 7.033!
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 3.302!
        Me.Line8.Width = 3.443!
        Me.Line8.X1 = 7.033!
        Me.Line8.X2 = 10.476!
        Me.Line8.Y1 = 3.302!
        Me.Line8.Y2 = 3.302001!
        '
        'Line11
        '
        Me.Line11.Height = 9.536743E-07!
        Me.Line11.Left = 7.033!
        Me.Line11.LineWeight = 2.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 3.615!
        Me.Line11.Width = 3.443!
        Me.Line11.X1 = 7.033!
        Me.Line11.X2 = 10.476!
        Me.Line11.Y1 = 3.615!
        Me.Line11.Y2 = 3.615001!
        '
        'Line13
        '
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 7.031!
        Me.Line13.LineWeight = 2.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 3.925!
        Me.Line13.Width = 3.445!
        Me.Line13.X1 = 7.031!
        Me.Line13.X2 = 10.476!
        Me.Line13.Y1 = 3.925!
        Me.Line13.Y2 = 3.925!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "PolioPME"
        Me.CheckBox1.Height = 0.2!
        Me.CheckBox1.Left = 7.302001!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 1.843!
        Me.CheckBox1.Width = 0.2709999!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "dtdPME"
        Me.CheckBox2.Height = 0.2!
        Me.CheckBox2.Left = 7.302001!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 2.268!
        Me.CheckBox2.Width = 0.2709999!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "MMRPME"
        Me.CheckBox12.Height = 0.2!
        Me.CheckBox12.Left = 7.302001!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = ""
        Me.CheckBox12.Top = 2.727!
        Me.CheckBox12.Width = 0.2709999!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "HIBPME"
        Me.CheckBox13.Height = 0.2!
        Me.CheckBox13.Left = 7.302001!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = ""
        Me.CheckBox13.Top = 3.038!
        Me.CheckBox13.Width = 0.2709999!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "HEPBPME"
        Me.CheckBox14.Height = 0.2!
        Me.CheckBox14.Left = 7.302!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = ""
        Me.CheckBox14.Top = 3.352!
        Me.CheckBox14.Width = 0.2709999!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "VaricellaPME"
        Me.CheckBox15.Height = 0.2!
        Me.CheckBox15.Left = 7.302001!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = ""
        Me.CheckBox15.Top = 3.664!
        Me.CheckBox15.Width = 0.2709999!
        '
        'CheckBox37
        '
        Me.CheckBox37.DataField = "HEPaPME"
        Me.CheckBox37.Height = 0.2!
        Me.CheckBox37.Left = 7.302001!
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Style = ""
        Me.CheckBox37.Text = ""
        Me.CheckBox37.Top = 3.997001!
        Me.CheckBox37.Width = 0.2709999!
        '
        'Line21
        '
        Me.Line21.Height = 2.397!
        Me.Line21.Left = 1.381!
        Me.Line21.LineWeight = 2.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 4.422!
        Me.Line21.Width = 0.0!
        Me.Line21.X1 = 1.381!
        Me.Line21.X2 = 1.381!
        Me.Line21.Y1 = 4.422!
        Me.Line21.Y2 = 6.819!
        '
        'Line16
        '
        Me.Line16.Height = 2.397!
        Me.Line16.Left = 6.271!
        Me.Line16.LineWeight = 2.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 4.422!
        Me.Line16.Width = 0.0!
        Me.Line16.X1 = 6.271!
        Me.Line16.X2 = 6.271!
        Me.Line16.Y1 = 4.422!
        Me.Line16.Y2 = 6.819!
        '
        'Line15
        '
        Me.Line15.Height = 2.397!
        Me.Line15.Left = 7.718!
        Me.Line15.LineWeight = 2.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 4.422!
        Me.Line15.Width = 0.0!
        Me.Line15.X1 = 7.718!
        Me.Line15.X2 = 7.718!
        Me.Line15.Y1 = 4.422!
        Me.Line15.Y2 = 6.819!
        '
        'Line251
        '
        Me.Line251.Height = 2.397!
        Me.Line251.Left = 9.249001!
        Me.Line251.LineWeight = 2.0!
        Me.Line251.Name = "Line251"
        Me.Line251.Tag = ""
        Me.Line251.Top = 4.422!
        Me.Line251.Width = 0.0!
        Me.Line251.X1 = 9.249001!
        Me.Line251.X2 = 9.249001!
        Me.Line251.Y1 = 4.422!
        Me.Line251.Y2 = 6.819!
        '
        'Label71
        '
        Me.Label71.Height = 0.4059995!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 0.02600002!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.Label71.Tag = ""
        Me.Label71.Text = "STATUS OF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "REQUIREMENTS"
        Me.Label71.Top = 4.543!
        Me.Label71.Width = 1.495!
        '
        'Label72
        '
        Me.Label72.Height = 0.4159997!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 1.459!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.Label72.Tag = ""
        Me.Label72.Text = "Staff Initials"
        Me.Label72.Top = 4.457!
        Me.Label72.Width = 0.6479999!
        '
        'Label73
        '
        Me.Label73.Height = 0.4159997!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 2.174!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label73.Tag = ""
        Me.Label73.Text = "Has All Required" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vaccine Doses"
        Me.Label73.Top = 4.513!
        Me.Label73.Width = 0.8629999!
        '
        'Label76
        '
        Me.Label76.Height = 0.4430002!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 4.073!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label76.Tag = ""
        Me.Label76.Text = "Missing Doses" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Not Currently" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Due—Conditional" &
    ""
        Me.Label76.Top = 4.651!
        Me.Label76.Width = 1.021!
        '
        'Label78
        '
        Me.Label78.Height = 0.4679998!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 6.444!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label78.Tag = ""
        Me.Label78.Text = "Follow-up Date(s)"
        Me.Label78.Top = 4.516!
        Me.Label78.Width = 1.113!
        '
        'Label79
        '
        Me.Label79.Height = 0.4679998!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 8.059!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label79.Tag = ""
        Me.Label79.Text = "Other"
        Me.Label79.Top = 4.481!
        Me.Label79.Width = 0.9049994!
        '
        'Label80
        '
        Me.Label80.Height = 0.4679998!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 9.355!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label80.Tag = ""
        Me.Label80.Text = "Date" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Requirements Met"
        Me.Label80.Top = 4.481!
        Me.Label80.Width = 0.8330002!
        '
        'Line19
        '
        Me.Line19.Height = 2.397!
        Me.Line19.Left = 3.117!
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 4.422!
        Me.Line19.Width = 0.0!
        Me.Line19.X1 = 3.117!
        Me.Line19.X2 = 3.117!
        Me.Line19.Y1 = 4.422!
        Me.Line19.Y2 = 6.819!
        '
        'Line20
        '
        Me.Line20.Height = 2.397!
        Me.Line20.Left = 2.152!
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 4.422!
        Me.Line20.Width = 0.0!
        Me.Line20.X1 = 2.152!
        Me.Line20.X2 = 2.152!
        Me.Line20.Y1 = 4.422!
        Me.Line20.Y2 = 6.819!
        '
        'Line18
        '
        Me.Line18.Height = 2.21!
        Me.Line18.Left = 3.958!
        Me.Line18.LineWeight = 2.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 4.609!
        Me.Line18.Width = 0.0!
        Me.Line18.X1 = 3.958!
        Me.Line18.X2 = 3.958!
        Me.Line18.Y1 = 4.609!
        Me.Line18.Y2 = 6.819!
        '
        'Line22
        '
        Me.Line22.Height = 0.0!
        Me.Line22.Left = 3.117!
        Me.Line22.LineWeight = 2.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Tag = ""
        Me.Line22.Top = 4.609!
        Me.Line22.Width = 3.154!
        Me.Line22.X1 = 3.117!
        Me.Line22.X2 = 6.271!
        Me.Line22.Y1 = 4.609!
        Me.Line22.Y2 = 4.609!
        '
        'Label81
        '
        Me.Label81.Height = 0.3710001!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 6.444!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label81.Tag = ""
        Me.Label81.Text = "(See conditional" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "admission schedule or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "exemption end date)" &
    ""
        Me.Label81.Top = 4.65!
        Me.Label81.Width = 1.141!
        '
        'Label82
        '
        Me.Label82.Height = 0.2980002!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 8.057!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "color: Black; font-size: 6.75pt; font-style: italic; font-weight: normal; text-ali" &
    "gn: center"
        Me.Label82.Tag = ""
        Me.Label82.Text = "See codes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on reverse side"
        Me.Label82.Top = 4.651!
        Me.Label82.Width = 0.9070003!
        '
        'Line24
        '
        Me.Line24.Height = 9.536743E-07!
        Me.Line24.Left = 0.021!
        Me.Line24.LineWeight = 2.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Tag = ""
        Me.Line24.Top = 6.165999!
        Me.Line24.Width = 10.416!
        Me.Line24.X1 = 0.021!
        Me.Line24.X2 = 10.437!
        Me.Line24.Y1 = 6.166!
        Me.Line24.Y2 = 6.165999!
        '
        'Line23
        '
        Me.Line23.Height = 0.0!
        Me.Line23.Left = 0.009000001!
        Me.Line23.LineWeight = 2.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Tag = ""
        Me.Line23.Top = 5.419!
        Me.Line23.Width = 10.428!
        Me.Line23.X1 = 0.009000001!
        Me.Line23.X2 = 10.437!
        Me.Line23.Y1 = 5.419!
        Me.Line23.Y2 = 5.419!
        '
        'CheckBox38
        '
        Me.CheckBox38.DataField = "AllReqVacChildCare"
        Me.CheckBox38.Height = 0.2!
        Me.CheckBox38.Left = 2.403!
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Style = ""
        Me.CheckBox38.Text = ""
        Me.CheckBox38.Top = 5.188999!
        Me.CheckBox38.Width = 0.2709999!
        '
        'CheckBox39
        '
        Me.CheckBox39.DataField = "AllReqVacKtoTwelve"
        Me.CheckBox39.Height = 0.2!
        Me.CheckBox39.Left = 2.402999!
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Style = ""
        Me.CheckBox39.Text = ""
        Me.CheckBox39.Top = 5.624!
        Me.CheckBox39.Width = 0.2709999!
        '
        'CheckBox40
        '
        Me.CheckBox40.DataField = "AllReqVac7thGrade"
        Me.CheckBox40.Height = 0.2!
        Me.CheckBox40.Left = 2.403!
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Style = ""
        Me.CheckBox40.Text = ""
        Me.CheckBox40.Top = 6.322001!
        Me.CheckBox40.Width = 0.2709999!
        '
        'CheckBox41
        '
        Me.CheckBox41.DataField = "TMEChildCare"
        Me.CheckBox41.Height = 0.2!
        Me.CheckBox41.Left = 3.413!
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Style = ""
        Me.CheckBox41.Text = ""
        Me.CheckBox41.Top = 5.156999!
        Me.CheckBox41.Width = 0.2709999!
        '
        'CheckBox42
        '
        Me.CheckBox42.DataField = "TMEKtoTwelve"
        Me.CheckBox42.Height = 0.2!
        Me.CheckBox42.Left = 3.413001!
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Style = ""
        Me.CheckBox42.Text = ""
        Me.CheckBox42.Top = 5.592!
        Me.CheckBox42.Width = 0.2709999!
        '
        'CheckBox43
        '
        Me.CheckBox43.DataField = "TME7thGrade"
        Me.CheckBox43.Height = 0.2!
        Me.CheckBox43.Left = 3.413!
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Style = ""
        Me.CheckBox43.Text = ""
        Me.CheckBox43.Top = 6.290001!
        Me.CheckBox43.Width = 0.2709999!
        '
        'CheckBox44
        '
        Me.CheckBox44.Height = 0.2!
        Me.CheckBox44.Left = 4.416002!
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Style = ""
        Me.CheckBox44.Text = ""
        Me.CheckBox44.Top = 5.156999!
        Me.CheckBox44.Width = 0.2709999!
        '
        'CheckBox45
        '
        Me.CheckBox45.Height = 0.2!
        Me.CheckBox45.Left = 4.416!
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Style = ""
        Me.CheckBox45.Text = ""
        Me.CheckBox45.Top = 5.592!
        Me.CheckBox45.Width = 0.2709999!
        '
        'CheckBox46
        '
        Me.CheckBox46.Height = 0.2!
        Me.CheckBox46.Left = 4.416001!
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Style = ""
        Me.CheckBox46.Text = ""
        Me.CheckBox46.Top = 6.290001!
        Me.CheckBox46.Width = 0.2709999!
        '
        'CheckBox47
        '
        Me.CheckBox47.Height = 0.2!
        Me.CheckBox47.Left = 5.579!
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Style = ""
        Me.CheckBox47.Text = ""
        Me.CheckBox47.Top = 5.146!
        Me.CheckBox47.Width = 0.2709999!
        '
        'CheckBox48
        '
        Me.CheckBox48.Height = 0.2!
        Me.CheckBox48.Left = 5.579!
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Style = ""
        Me.CheckBox48.Text = ""
        Me.CheckBox48.Top = 5.581!
        Me.CheckBox48.Width = 0.2709999!
        '
        'CheckBox49
        '
        Me.CheckBox49.Height = 0.2!
        Me.CheckBox49.Left = 5.579!
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Style = ""
        Me.CheckBox49.Text = ""
        Me.CheckBox49.Top = 6.279!
        Me.CheckBox49.Width = 0.2709999!
        '
        'Label83
        '
        Me.Label83.Height = 0.3249997!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 0.026!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label83.Tag = ""
        Me.Label83.Text = "Pre-Kindergarten"
        Me.Label83.Top = 5.094!
        Me.Label83.Width = 1.313!
        '
        'Label87
        '
        Me.Label87.Height = 0.3949994!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 0.08800001!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label87.Tag = ""
        Me.Label87.Text = "TK/K-12"
        Me.Label87.Top = 5.519!
        Me.Label87.Width = 1.196!
        '
        'Label91
        '
        Me.Label91.Height = 0.1759995!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 0.119!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "color: Black; font-size: 7pt; font-style: normal; font-weight: normal; text-align" &
    ": center; ddo-char-set: 1"
        Me.Label91.Tag = ""
        Me.Label91.Text = "(Child care or preschool)"
        Me.Label91.Top = 5.271!
        Me.Label91.Width = 1.103!
        '
        'CheckBox53
        '
        Me.CheckBox53.DataField = "IEPKtoTwelve"
        Me.CheckBox53.Height = 0.2!
        Me.CheckBox53.Left = 7.878!
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.CheckBox53.Text = "IEP"
        Me.CheckBox53.Top = 5.447!
        Me.CheckBox53.Width = 1.112!
        '
        'CheckBox54
        '
        Me.CheckBox54.DataField = "INDKtoTwelve"
        Me.CheckBox54.Height = 0.2!
        Me.CheckBox54.Left = 7.878!
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.CheckBox54.Text = "IND"
        Me.CheckBox54.Top = 5.626001!
        Me.CheckBox54.Width = 1.341!
        '
        'CheckBox52
        '
        Me.CheckBox52.DataField = "HOMEKtoTwelve"
        Me.CheckBox52.Height = 0.2!
        Me.CheckBox52.Left = 7.878!
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.CheckBox52.Text = "Home"
        Me.CheckBox52.Top = 5.792001!
        Me.CheckBox52.Width = 1.112!
        '
        'CheckBox56
        '
        Me.CheckBox56.DataField = "IEP7thGrade"
        Me.CheckBox56.Height = 0.2!
        Me.CheckBox56.Left = 7.894001!
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.CheckBox56.Text = "IEP"
        Me.CheckBox56.Top = 6.219!
        Me.CheckBox56.Width = 1.112!
        '
        'CheckBox57
        '
        Me.CheckBox57.DataField = "IND7thGrade"
        Me.CheckBox57.Height = 0.2!
        Me.CheckBox57.Left = 7.894001!
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.CheckBox57.Text = "IND"
        Me.CheckBox57.Top = 6.418999!
        Me.CheckBox57.Width = 1.341!
        '
        'Label84
        '
        Me.Label84.Height = 0.1559995!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 0.021!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "color: Black; font-size: 9pt; font-style: normal; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label84.Tag = ""
        Me.Label84.Text = "CDPH 286 (1/19)"
        Me.Label84.Top = 7.360001!
        Me.Label84.Width = 1.103!
        '
        'Text260
        '
        Me.Text260.DataField = "ParentName"
        Me.Text260.Height = 0.2229999!
        Me.Text260.Left = 0.07200003!
        Me.Text260.Name = "Text260"
        Me.Text260.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1"
        Me.Text260.Tag = ""
        Me.Text260.Text = "ParentName"
        Me.Text260.Top = 1.048!
        Me.Text260.Width = 3.121!
        '
        'Label58
        '
        Me.Label58.Height = 0.3079995!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 6.494!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label58.Tag = ""
        Me.Label58.Text = ""
        Me.Label58.Top = 5.094!
        Me.Label58.Width = 1.089!
        '
        'Label86
        '
        Me.Label86.Height = 0.6519998!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 6.468!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label86.Tag = ""
        Me.Label86.Text = ""
        Me.Label86.Top = 5.447!
        Me.Label86.Width = 1.089!
        '
        'Label90
        '
        Me.Label90.Height = 0.5029996!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 6.496!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label90.Tag = ""
        Me.Label90.Text = ""
        Me.Label90.Top = 6.194!
        Me.Label90.Width = 1.089!
        '
        'Label96
        '
        Me.Label96.DataField = "ReqMetDateChildCare"
        Me.Label96.Height = 0.2139996!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 9.468!
        Me.Label96.Name = "Label96"
    End Sub

End Class
