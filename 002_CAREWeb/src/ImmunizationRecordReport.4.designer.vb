Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Partial Public Class ImmunizationRecordReport
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImmunizationRecordReport))
        '
        'Text229
        '
        Me.Text229.Top = 2.675583!
        Me.Text229.Width = 1.012!
        '
        'Label67
        '
        Me.Label67.Height = 0.1666667!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 2.174!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label67.Tag = ""
        Me.Label67.Text = "Age:____months"
        Me.Label67.Top = 2.823!
        Me.Label67.Width = 0.9428335!
        '
        'Text226
        '
        Me.Text226.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text226.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text226.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text226.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text226.DataField = "DTD4"
        Me.Text226.Height = 0.5635829!
        Me.Text226.Left = 5.082!
        Me.Text226.Name = "Text226"
        Me.Text226.OutputFormat = resources.GetString("Text226.OutputFormat")
        Me.Text226.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text226.Tag = ""
        Me.Text226.Text = "DTD4"
        Me.Text226.Top = 2.1145!
        Me.Text226.Width = 0.9800007!
        '
        'Label69
        '
        Me.Label69.Height = 0.1666667!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 5.158!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label69.Tag = ""
        Me.Label69.Text = "Age:_____ years"
        Me.Label69.Top = 2.436!
        Me.Label69.Width = 0.8583337!
        '
        'Text225
        '
        Me.Text225.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text225.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text225.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text225.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text225.DataField = "DTD3"
        Me.Text225.Height = 0.5639999!
        Me.Text225.Left = 4.155!
        Me.Text225.Name = "Text225"
        Me.Text225.OutputFormat = resources.GetString("Text225.OutputFormat")
        Me.Text225.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text225.Tag = ""
        Me.Text225.Text = "DTD3"
        Me.Text225.Top = 2.112583!
        Me.Text225.Width = 0.927!
        '
        'Label68
        '
        Me.Label68.Height = 0.1666667!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 4.197!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label68.Tag = ""
        Me.Label68.Text = "Age:_____ years"
        Me.Label68.Top = 2.436!
        Me.Label68.Width = 0.8530003!
        '
        'Text220
        '
        Me.Text220.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text220.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text220.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text220.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text220.DataField = "Polio3"
        Me.Text220.Height = 0.3125!
        Me.Text220.Left = 4.155!
        Me.Text220.Name = "Text220"
        Me.Text220.OutputFormat = resources.GetString("Text220.OutputFormat")
        Me.Text220.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text220.Tag = ""
        Me.Text220.Text = "Polio3"
        Me.Text220.Top = 1.8005!
        Me.Text220.Width = 0.9270002!
        '
        'Label70
        '
        Me.Label70.Height = 0.1456667!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 4.229!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label70.Tag = ""
        Me.Label70.Text = "Age:_____ years"
        Me.Label70.Top = 1.938!
        Me.Label70.Width = 0.8530002!
        '
        'Label63
        '
        Me.Label63.Height = 0.3129998!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 7.852!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label63.Tag = ""
        Me.Label63.Text = "3 doses meet TK/K-12 requirement"
        Me.Label63.Top = 3.304!
        Me.Label63.Width = 2.679!
        '
        'Label64
        '
        Me.Label64.Height = 0.3129998!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 7.852!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label64.Tag = ""
        Me.Label64.Text = "2 doses meet TK/K-12 requirement."
        Me.Label64.Top = 3.617!
        Me.Label64.Width = 2.743!
        '
        'Label62
        '
        Me.Label62.Height = 0.3129995!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 7.831!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label62.Tag = ""
        Me.Label62.Text = "Required for pre-kindergarten only. At least 1 dose must be given at age ≥1 year."
        Me.Label62.Top = 2.991!
        Me.Label62.Width = 2.618!
        '
        'Label56
        '
        Me.Label56.Height = 0.2929999!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 7.841!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label56.Tag = ""
        Me.Label56.Text = "2 doses meet TK/K-12 requirement." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Doses must be given at a" &
    "ge ≥1 year."
        Me.Label56.Top = 2.698!
        Me.Label56.Width = 2.711001!
        '
        'Label54
        '
        Me.Label54.Height = 0.521!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 7.831001!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label54.Tag = ""
        Me.Label54.Text = "5 doses meet TK/K-12 requirement, as do:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4 doses, if ≥1 dose given " &
    "at age ≥4 years;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3 doses, if ≥1 Tdap dose at age ≥7 years" &
    ";" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tdap dose may meet 7th Grade requirement."
        Me.Label54.Top = 2.156!
        Me.Label54.Width = 2.741999!
        '
        'Label17
        '
        Me.Label17.Height = 0.2083333!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.479!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "(Hepatitis B)"
        Me.Label17.Top = 3.302!
        Me.Label17.Width = 1.438!
        '
        'Label16
        '
        Me.Label16.Height = 0.2083333!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.323!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "(Haemophilus influenzae type b)"
        Me.Label16.Top = 2.991!
        Me.Label16.Width = 1.635!
        '
        'Label53
        '
        Me.Label53.Height = 0.2083333!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.375!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label53.Tag = ""
        Me.Label53.Text = "(Measles, Mumps, Rubella)"
        Me.Label53.Top = 2.698!
        Me.Label53.Width = 1.583!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "Other"
        Me.CheckBox6.Height = 0.157!
        Me.CheckBox6.Left = 7.894001!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = "font-size: 9pt; font-weight: normal; ddo-char-set: 1"
        Me.CheckBox6.Text = "Other:"
        Me.CheckBox6.Top = 1.033!
        Me.CheckBox6.Width = 0.6259999!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "Asian"
        Me.CheckBox4.Height = 0.157!
        Me.CheckBox4.Left = 7.894001!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = "font-size: 9pt; font-weight: normal; ddo-char-set: 1"
        Me.CheckBox4.Text = "Asian"
        Me.CheckBox4.Top = 0.55!
        Me.CheckBox4.Width = 1.771!
        '
        'Text244
        '
        Me.Text244.DataField = "OtherDescription"
        Me.Text244.Height = 0.1666667!
        Me.Text244.Left = 8.488668!
        Me.Text244.Name = "Text244"
        Me.Text244.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text244.Tag = ""
        Me.Text244.Text = "OtherDescription"
        Me.Text244.Top = 1.020667!
        Me.Text244.Width = 1.802331!
        '
        'Text218
        '
        Me.Text218.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text218.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text218.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text218.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text218.DataField = "Polio1"
        Me.Text218.Height = 0.3125!
        Me.Text218.Left = 2.152!
        Me.Text218.Name = "Text218"
        Me.Text218.OutputFormat = resources.GetString("Text218.OutputFormat")
        Me.Text218.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text218.Tag = ""
        Me.Text218.Text = "Polio1"
        Me.Text218.Top = 1.7995!
        Me.Text218.Width = 1.012!
        '
        'Text223
        '
        Me.Text223.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text223.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text223.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text223.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text223.DataField = "DTD1"
        Me.Text223.Height = 0.5635829!
        Me.Text223.Left = 2.152!
        Me.Text223.Name = "Text223"
        Me.Text223.OutputFormat = resources.GetString("Text223.OutputFormat")
        Me.Text223.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text223.Tag = ""
        Me.Text223.Text = "DTD1"
        Me.Text223.Top = 2.112!
        Me.Text223.Width = 1.012!
        '
        'Text231
        '
        Me.Text231.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text231.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text231.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text231.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text231.DataField = "HIB1"
        Me.Text231.Height = 0.3125!
        Me.Text231.Left = 2.152!
        Me.Text231.Name = "Text231"
        Me.Text231.OutputFormat = resources.GetString("Text231.OutputFormat")
        Me.Text231.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text231.Tag = ""
        Me.Text231.Text = "HIB1"
        Me.Text231.Top = 2.9905!
        Me.Text231.Width = 1.012!
        '
        'Text235
        '
        Me.Text235.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text235.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text235.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text235.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text235.DataField = "HEPB1"
        Me.Text235.Height = 0.3125!
        Me.Text235.Left = 2.152!
        Me.Text235.Name = "Text235"
        Me.Text235.OutputFormat = resources.GetString("Text235.OutputFormat")
        Me.Text235.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text235.Tag = ""
        Me.Text235.Text = "HEPB1"
        Me.Text235.Top = 3.303!
        Me.Text235.Width = 1.012!
        '
        'Text238
        '
        Me.Text238.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text238.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text238.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text238.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text238.DataField = "Varicella1"
        Me.Text238.Height = 0.3125!
        Me.Text238.Left = 2.152!
        Me.Text238.Name = "Text238"
        Me.Text238.OutputFormat = resources.GetString("Text238.OutputFormat")
        Me.Text238.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text238.Tag = ""
        Me.Text238.Text = "Varicella1"
        Me.Text238.Top = 3.6155!
        Me.Text238.Width = 1.012!
        '
        'Text219
        '
        Me.Text219.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text219.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text219.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text219.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text219.DataField = "Polio2"
        Me.Text219.Height = 0.3125!
        Me.Text219.Left = 3.164!
        Me.Text219.Name = "Text219"
        Me.Text219.OutputFormat = resources.GetString("Text219.OutputFormat")
        Me.Text219.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text219.Tag = ""
        Me.Text219.Text = "Polio2"
        Me.Text219.Top = 1.8005!
        Me.Text219.Width = 0.9900002!
        '
        'Text224
        '
        Me.Text224.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text224.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text224.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text224.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text224.DataField = "DTD2"
        Me.Text224.Height = 0.5635829!
        Me.Text224.Left = 3.164!
        Me.Text224.Name = "Text224"
        Me.Text224.OutputFormat = resources.GetString("Text224.OutputFormat")
        Me.Text224.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text224.Tag = ""
        Me.Text224.Text = "DTD2"
        Me.Text224.Top = 2.113!
        Me.Text224.Width = 0.9900002!
        '
        'Text230
        '
        Me.Text230.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text230.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text230.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text230.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text230.DataField = "MMR2"
        Me.Text230.Height = 0.3125!
        Me.Text230.Left = 3.164!
        Me.Text230.Name = "Text230"
        Me.Text230.OutputFormat = resources.GetString("Text230.OutputFormat")
        Me.Text230.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text230.Tag = ""
        Me.Text230.Text = "MMR2"
        Me.Text230.Top = 2.676583!
        Me.Text230.Width = 0.9900002!
        '
        'Text232
        '
        Me.Text232.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text232.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text232.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text232.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text232.DataField = "HIB2"
        Me.Text232.Height = 0.3125!
        Me.Text232.Left = 3.164!
        Me.Text232.Name = "Text232"
        Me.Text232.OutputFormat = resources.GetString("Text232.OutputFormat")
        Me.Text232.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text232.Tag = ""
        Me.Text232.Text = "HIB2"
        Me.Text232.Top = 2.99!
        Me.Text232.Width = 0.9911671!
        '
        'Text236
        '
        Me.Text236.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text236.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text236.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text236.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text236.DataField = "HEPB2"
        Me.Text236.Height = 0.3125!
        Me.Text236.Left = 3.164!
        Me.Text236.Name = "Text236"
        Me.Text236.OutputFormat = resources.GetString("Text236.OutputFormat")
        Me.Text236.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text236.Tag = ""
        Me.Text236.Text = "HEPB2"
        Me.Text236.Top = 3.3!
        Me.Text236.Width = 0.9910002!
        '
        'Text239
        '
        Me.Text239.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text239.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text239.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text239.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text239.DataField = "Varicella2"
        Me.Text239.Height = 0.3125!
        Me.Text239.Left = 3.164!
        Me.Text239.Name = "Text239"
        Me.Text239.OutputFormat = resources.GetString("Text239.OutputFormat")
        Me.Text239.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text239.Tag = ""
        Me.Text239.Text = Nothing
        Me.Text239.Top = 3.612!
        Me.Text239.Width = 0.9911666!
        '
        'Text221
        '
        Me.Text221.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text221.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text221.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text221.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text221.DataField = "Polio4"
        Me.Text221.Height = 0.3125!
        Me.Text221.Left = 5.082!
        Me.Text221.Name = "Text221"
        Me.Text221.OutputFormat = resources.GetString("Text221.OutputFormat")
        Me.Text221.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text221.Tag = ""
        Me.Text221.Text = "Polio4"
        Me.Text221.Top = 1.802!
        Me.Text221.Width = 0.9800007!
        '
        'Text227
        '
        Me.Text227.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text227.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text227.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text227.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text227.DataField = "DTD5"
        Me.Text227.Height = 0.5635829!
        Me.Text227.Left = 6.062!
        Me.Text227.Name = "Text227"
        Me.Text227.OutputFormat = resources.GetString("Text227.OutputFormat")
        Me.Text227.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text227.Tag = ""
        Me.Text227.Text = "DTD5"
        Me.Text227.Top = 2.112!
        Me.Text227.Width = 0.9710004!
        '
        'Text228
        '
        Me.Text228.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text228.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text228.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text228.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text228.DataField = "HIB3"
        Me.Text228.Height = 0.3125!
        Me.Text228.Left = 4.154!
        Me.Text228.Name = "Text228"
        Me.Text228.OutputFormat = resources.GetString("Text228.OutputFormat")
        Me.Text228.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text228.Tag = ""
        Me.Text228.Text = "HIB3"
        Me.Text228.Top = 2.987!
        Me.Text228.Width = 0.928!
        '
        'Text233
        '
        Me.Text233.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text233.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text233.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text233.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text233.DataField = "HIB4"
        Me.Text233.Height = 0.3125!
        Me.Text233.Left = 5.082!
        Me.Text233.Name = "Text233"
        Me.Text233.OutputFormat = resources.GetString("Text233.OutputFormat")
        Me.Text233.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text233.Tag = ""
        Me.Text233.Text = "HIB4"
        Me.Text233.Top = 2.99!
        Me.Text233.Width = 0.9795003!
        '
        'Text237
        '
        Me.Text237.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text237.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text237.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text237.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text237.DataField = "HEPB3"
        Me.Text237.Height = 0.3125!
        Me.Text237.Left = 4.154!
        Me.Text237.Name = "Text237"
        Me.Text237.OutputFormat = resources.GetString("Text237.OutputFormat")
        Me.Text237.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text237.Tag = ""
        Me.Text237.Text = "HEPB3"
        Me.Text237.Top = 3.3!
        Me.Text237.Width = 0.9400005!
        '
        'Label11
        '
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.958001!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Sex:"
        Me.Label11.Top = 0.801!
        Me.Label11.Width = 0.5099996!
        '
        'Label27
        '
        Me.Label27.Height = 0.15625!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 7.894001!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label27.Tag = ""
        Me.Label27.Text = "RACE"
        Me.Label27.Top = 0.01!
        Me.Label27.Width = 0.8125!
        '
        'Line37
        '
        Me.Line37.Height = 0!
        Me.Line37.Left = 8.469999!
        Me.Line37.LineWeight = 0!
        Me.Line37.Name = "Line37"
        Me.Line37.Tag = ""
        Me.Line37.Top = 1.187!
        Me.Line37.Width = 1.821001!
        Me.Line37.X1 = 8.469999!
        Me.Line37.X2 = 10.291!
        Me.Line37.Y1 = 1.187!
        Me.Line37.Y2 = 1.187!
        '
        'Label38
        '
        Me.Label38.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Height = 0.4479167!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: bold; text" &
    "-align: center"
        Me.Label38.Tag = ""
        Me.Label38.Text = "REQUIRED VACCINE"
        Me.Label38.Top = 1.354!
        Me.Label38.Width = 2.152!
        '
        'Label39
        '
        Me.Label39.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Height = 0.3125!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: 1" &
    ""
        Me.Label39.Tag = ""
        Me.Label39.Text = "IPV / OPV"
        Me.Label39.Top = 1.801917!
        Me.Label39.Width = 2.152!
        '
        'Label40
        '
        Me.Label40.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Height = 0.5635829!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: 1" &
    ""
        Me.Label40.Tag = ""
        Me.Label40.Text = "DTaP / DTP –"
        Me.Label40.Top = 2.114417!
        Me.Label40.Width = 2.152!
        '
        'Label45
        '
        Me.Label45.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Height = 0.3125!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: 1" &
    ""
        Me.Label45.Tag = ""
        Me.Label45.Text = "VAR / VZV"
        Me.Label45.Top = 3.6155!
        Me.Label45.Width = 2.152!
        '
        'Label47
        '
        Me.Label47.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Height = 0.1855!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 2.152!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center"
        Me.Label47.Tag = ""
        Me.Label47.Text = "1st"
        Me.Label47.Top = 1.614!
        Me.Label47.Width = 1.012!
        '
        'Label48
        '
        Me.Label48.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Height = 0.1865!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 3.164!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center"
        Me.Label48.Tag = ""
        Me.Label48.Text = "2nd"
        Me.Label48.Top = 1.614!
        Me.Label48.Width = 0.9900002!
        '
        'Label49
        '
        Me.Label49.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Height = 0.1865!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 4.155!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center"
        Me.Label49.Tag = ""
        Me.Label49.Text = "3rd"
        Me.Label49.Top = 1.614!
        Me.Label49.Width = 0.927!
        '
        'Label50
        '
        Me.Label50.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Height = 0.1875!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 5.082!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; te" &
    "xt-align: center"
        Me.Label50.Tag = ""
        Me.Label50.Text = "4th"
        Me.Label50.Top = 1.6145!
        Me.Label50.Width = 0.9800007!
        '
        'Label55
        '
        Me.Label55.Height = 0.1666667!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.716!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label55.Tag = ""
        Me.Label55.Text = "(Varicella or Chickenpox)"
        Me.Label55.Top = 3.643!
        Me.Label55.Width = 1.312666!
        '
        'Label88
        '
        Me.Label88.Height = 0.478!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 1.459!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "color: Black; font-size: 7pt; font-style: italic; font-weight: normal; text-align:" &
    " center; ddo-char-set: 1"
        Me.Label88.Tag = ""
        Me.Label88.Text = "I reviewed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pupil’s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Immunization" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "record"
        Me.Label88.Top = 4.543!
        Me.Label88.Width = 0.6119998!
        '
        'Line250
        '
        Me.Line250.Height = 0.0006678104!
        Me.Line250.Left = 7.033!
        Me.Line250.LineWeight = 2!
        Me.Line250.Name = "Line250"
        Me.Line250.Tag = ""
        Me.Line250.Top = 2.114!
        Me.Line250.Width = 3.443!
        Me.Line250.X1 = 7.033!
        Me.Line250.X2 = 10.476!
        Me.Line250.Y1 = 2.114!
        Me.Line250.Y2 = 2.114668!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "White"
        Me.CheckBox3.Height = 0.157!
        Me.CheckBox3.Left = 7.894001!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = "font-size: 9pt; font-weight: normal; ddo-char-set: 1"
        Me.CheckBox3.Text = "White"
        Me.CheckBox3.Top = 0.864!
        Me.CheckBox3.Width = 1.355!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "NativeHawaiian"
        Me.CheckBox5.Height = 0.157!
        Me.CheckBox5.Left = 7.894001!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = "font-size: 9pt; font-weight: normal; ddo-char-set: 1"
        Me.CheckBox5.Text = "Native Hawaiian/ Other pacific Islander"
        Me.CheckBox5.Top = 0.707!
        Me.CheckBox5.Width = 2.397!
        '
        'Line485
        '
        Me.Line485.Height = 1.313!
        Me.Line485.Left = 7.8!
        Me.Line485.LineWeight = 0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 0!
        Me.Line485.Width = 0!
        Me.Line485.X1 = 7.8!
        Me.Line485.X2 = 7.8!
        Me.Line485.Y1 = 0!
        Me.Line485.Y2 = 1.313!
        '
        'Line3
        '
        Me.Line3.Height = 1.313!
        Me.Line3.Left = 3.281!
        Me.Line3.LineWeight = 0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0!
        Me.Line3.Width = 0!
        Me.Line3.X1 = 3.281!
        Me.Line3.X2 = 3.281!
        Me.Line3.Y1 = 0!
        Me.Line3.Y2 = 1.313!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "Black"
        Me.CheckBox7.Height = 0.157!
        Me.CheckBox7.Left = 7.894001!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = "font-size: 9pt; font-weight: normal; ddo-char-set: 1"
        Me.CheckBox7.Text = "African-American/Black"
        Me.CheckBox7.Top = 0.236!
        Me.CheckBox7.Width = 1.771!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "AmericanIndian"
        Me.CheckBox8.Height = 0.157!
        Me.CheckBox8.Left = 7.894001!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = "font-size: 9pt; font-weight: normal; ddo-char-set: 1"
        Me.CheckBox8.Text = "American Indian/Alaska Native"
        Me.CheckBox8.Top = 0.393!
        Me.CheckBox8.Width = 2.125999!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.665!
        Me.Line4.Width = 7.8!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 7.8!
        Me.Line4.Y1 = 0.665!
        Me.Line4.Y2 = 0.665!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 5.958!
        Me.Line5.LineWeight = 0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 1.174!
        Me.Line5.Width = 1.698!
        Me.Line5.X1 = 5.958!
        Me.Line5.X2 = 7.656!
        Me.Line5.Y1 = 1.174!
        Me.Line5.Y2 = 1.174!
        '
        'Label34
        '
        Me.Label34.Height = 0.15625!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 5.989!

    End Sub

End Class
