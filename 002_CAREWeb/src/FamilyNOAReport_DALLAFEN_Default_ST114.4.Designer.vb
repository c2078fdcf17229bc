Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST114
    Inherits GrapeCity.ActiveReports.SectionReport

    '<summary>
    'Required method for Designer support - do not modify
    'the contents of this method with the code editor.
    '</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_Default_ST114))
        Dim Ole1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Label40.Text = "I want a hearing due to an action by the Welfare Department of                                                                                    County"
        Me.Label40.Top = 3.875!
        Me.Label40.Width = 7.341!
        Me.Label44.Height = 0.1666667!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0.0196669!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label44.Tag = ""
        Me.Label44.Text = " about my:"
        Me.Label44.Top = 4.083001!
        Me.Label44.Width = 1.061!
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 3.633667!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 3.983!
        Me.Line3.Width = 2.625!
        Me.Line3.X1 = 3.633667!
        Me.Line3.X2 = 6.258667!
        Me.Line3.Y1 = 3.983!
        Me.Line3.Y2 = 3.983!
        Me.Label46.Height = 0.1666667!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.209334!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label46.Tag = ""
        Me.Label46.Text = "Cash Aid"
        Me.Label46.Top = 4.25!
        Me.Label46.Width = 0.5833334!
        Me.Label47.Height = 0.1666667!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 1.042667!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label47.Tag = ""
        Me.Label47.Text = "CalFresh"
        Me.Label47.Top = 4.25!
        Me.Label47.Width = 0.8333333!
        Me.Label51.Height = 0.1666667!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 2.126!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label51.Tag = ""
        Me.Label51.Text = "Medi-Cal"
        Me.Label51.Top = 4.25!
        Me.Label51.Width = 0.6666666!
        Me.Label53.Height = 0.1666667!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 3.102334!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label53.Tag = ""
        Me.Label53.Text = "Other (list)"
        Me.Label53.Top = 4.2292!
        Me.Label53.Width = 0.6666666!
        Me.Line4.Height = 0.0001349449!
        Me.Line4.Left = 3.852334!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 4.395866!
        Me.Line4.Width = 3.855666!
        Me.Line4.X1 = 3.852334!
        Me.Line4.X2 = 7.708!
        Me.Line4.Y1 = 4.395866!
        Me.Line4.Y2 = 4.396001!
        Me.Label54.Height = 0.1666667!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.057667!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Here's Why:"
        Me.Label54.Top = 4.617!
        Me.Label54.Width = 0.7916667!
        Me.Line8.Height = 0.000333786!
        Me.Line8.Left = 0.9326674!
        Me.Line8.LineWeight = 0.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 4.783666!
        Me.Line8.Width = 6.775333!
        Me.Line8.X1 = 0.9326674!
        Me.Line8.X2 = 7.708!
        Me.Line8.Y1 = 4.783666!
        Me.Line8.Y2 = 4.784!
        Me.Line10.Height = 0.000333786!
        Me.Line10.Left = 0.057667!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 4.992!
        Me.Line10.Width = 7.650333!
        Me.Line10.X1 = 0.057667!
        Me.Line10.X2 = 7.708!
        Me.Line10.Y1 = 4.992!
        Me.Line10.Y2 = 4.992334!
        Me.Line11.Height = 0.000333786!
        Me.Line11.Left = 0.057667!
        Me.Line11.LineWeight = 0.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 5.200334!
        Me.Line11.Width = 7.650333!
        Me.Line11.X1 = 0.057667!
        Me.Line11.X2 = 7.708!
        Me.Line11.Y1 = 5.200334!
        Me.Line11.Y2 = 5.200668!
        Me.Label56.Height = 0.1666667!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 0.209334!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label56.Tag = ""
        Me.Label56.Text = "If you need more space, check here and add a page."
        Me.Label56.Top = 5.325166!
        Me.Label56.Width = 3.583333!
        Me.Label57.Height = 0.3333333!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 0.209334!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label57.Tag = ""
        Me.Label57.Text = "I need the state to provide me with an interpreter at no cost to me. " &
    " (A relative or friend cannot interpret for you at the hearing.)"
        Me.Label57.Top = 5.575166!
        Me.Label57.Width = 7.456666!
        Me.Label64.Height = 0.1666667!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 0.209334!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label64.Tag = ""
        Me.Label64.Text = "My language or dialect is:"
        Me.Label64.Top = 5.9085!
        Me.Label64.Width = 1.5!
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 1.759667!
        Me.Line12.LineWeight = 0.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 6.008!
        Me.Line12.Width = 2.041667!
        Me.Line12.X1 = 1.759667!
        Me.Line12.X2 = 3.801334!
        Me.Line12.Y1 = 6.008!
        Me.Line12.Y2 = 6.008!
        Me.TextBox1.DataField = "HearingAddress1"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 0.2926669!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "HearingAddress1"
        Me.TextBox1.Top = 1.0!
        Me.TextBox1.Width = 6.493!
        Me.TextBox3.DataField = "HearingAddress2"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 0.2926669!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "HearingAddress2"
        Me.TextBox3.Top = 1.166667!
        Me.TextBox3.Width = 6.493!
        Me.TextBox4.DataField = "HearingAgencyCityStateZip"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 0.2926669!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        Me.TextBox4.Top = 1.333333!
        Me.TextBox4.Width = 6.504001!
        Me.TextBox5.DataField = "LocalLegalAidAddress1"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 0.166667!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "LocalLegalAidAddress1"
        Me.TextBox5.Top = 2.523!
        Me.TextBox5.Width = 6.604001!
        Me.TextBox6.DataField = "LocalLegalAidAddress2"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 0.166667!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "LocalLegalAidAddress2"
        Me.TextBox6.Top = 2.689666!
        Me.TextBox6.Width = 6.604001!
        Me.TextBox7.DataField = "LocalAgencyCityStateZip"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 0.166667!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = Nothing
        Me.TextBox7.Top = 2.856334!
        Me.TextBox7.Width = 6.604001!
        Me.CheckBox18.Height = 0.1667!
        Me.CheckBox18.Left = 0.04266702!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = "CheckBox9"
        Me.CheckBox18.Top = 4.270834!
        Me.CheckBox18.Width = 0.1806!
        Me.CheckBox19.Height = 0.1667!
        Me.CheckBox19.Left = 0.8759673!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = "CheckBox10"
        Me.CheckBox19.Top = 4.270834!
        Me.CheckBox19.Width = 0.1806!
        Me.CheckBox20.Height = 0.1667!
        Me.CheckBox20.Left = 1.959368!
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Style = ""
        Me.CheckBox20.Text = "CheckBox11"
        Me.CheckBox20.Top = 4.270834!
        Me.CheckBox20.Width = 0.1806!
        Me.CheckBox21.Height = 0.1667!
        Me.CheckBox21.Left = 2.935667!
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Style = ""
        Me.CheckBox21.Text = "CheckBox12"
        Me.CheckBox21.Top = 4.25!
        Me.CheckBox21.Width = 0.1806!
        Me.CheckBox22.Height = 0.1667!
        Me.CheckBox22.Left = 0.04266702!
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Style = ""
        Me.CheckBox22.Text = "CheckBox13"
        Me.CheckBox22.Top = 5.346!
        Me.CheckBox22.Width = 0.1806!
        Me.CheckBox23.Height = 0.1667!
        Me.CheckBox23.Left = 0.04266702!
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Style = ""
        Me.CheckBox23.Text = "CheckBox14"
        Me.CheckBox23.Top = 5.596!
        Me.CheckBox23.Width = 0.1806!
        Me.Label100.Height = 0.1980002!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 0.08166701!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label100.Tag = ""
        Me.Label100.Text = "You may get free legal help at your local legal aid or welfare rights office."
        Me.Label100.Top = 2.25!
        Me.Label100.Width = 6.420001!
        Me.Label101.Height = 0.1666667!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 0.04266702!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label101.Tag = ""
        Me.Label101.Text = "*"
        Me.Label101.Top = 0.2920001!
        Me.Label101.Width = 0.1666665!
        Me.Label103.Height = 0.3333333!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 0.04266702!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label103.Tag = ""
        Me.Label103.Text = "*"
        Me.Label103.Top = 0.458667!
        Me.Label103.Width = 0.1666665!
        Me.Label106.Height = 0.1666667!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 0.04266702!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label106.Tag = ""
        Me.Label106.Text = "*"
        Me.Label106.Top = 0.7920001!
        Me.Label106.Width = 0.1666665!
        Me.Label107.Height = 0.1980001!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 1.95!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label107.Tag = ""
        Me.Label107.Text = "or for hearing or speech impaired who use TDD, 1-800-952-8349."
        Me.Label107.Top = 1.669!
        Me.Label107.Width = 5.379002!
        Me.Label109.Height = 0.1670003!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 0.243!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label109.Tag = ""
        Me.Label109.Text = "Name of Person Whose Benefts Were Denied,Changed or Stopped"
        Me.Label109.Top = 6.315001!
        Me.Label109.Width = 3.708333!
        Me.Label110.Height = 0.1670003!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 4.269!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label110.Tag = ""
        Me.Label110.Text = "Date of Birth"
        Me.Label110.Top = 6.315001!
        Me.Label110.Width = 1.0!
        Me.Line112.Height = 1.0!
        Me.Line112.Left = 5.384999!
        Me.Line112.LineWeight = 0.0!
        Me.Line112.Name = "Line112"
        Me.Line112.Tag = ""
        Me.Line112.Top = 6.315001!
        Me.Line112.Width = 0.0!
        Me.Line112.X1 = 5.384999!
        Me.Line112.X2 = 5.384999!
        Me.Line112.Y1 = 6.315001!
        Me.Line112.Y2 = 7.315001!
        Me.Line115.Height = 0.0!
        Me.Line115.Left = 0.201333!
        Me.Line115.LineWeight = 0.0!
        Me.Line115.Name = "Line115"
        Me.Line115.Tag = ""
        Me.Line115.Top = 7.315001!
        Me.Line115.Width = 7.507!
        Me.Line115.X1 = 0.201333!
        Me.Line115.X2 = 7.708333!
        Me.Line115.Y1 = 7.315001!
        Me.Line115.Y2 = 7.315001!
        Me.Line119.Height = 0.25!
        Me.Line119.Left = 2.467999!
        Me.Line119.LineWeight = 0.0!
        Me.Line119.Name = "Line119"
        Me.Line119.Tag = ""
        Me.Line119.Top = 6.565001!
        Me.Line119.Width = 0.0!
        Me.Line119.X1 = 2.467999!
        Me.Line119.X2 = 2.467999!
        Me.Line119.Y1 = 6.565001!
        Me.Line119.Y2 = 6.815001!
        Me.Label120.Height = 0.1670003!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 5.419!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label120.Tag = ""
        Me.Label120.Text = "Phone Number"
        Me.Label120.Top = 6.315001!
        Me.Label120.Width = 1.0!
        Me.Label121.Height = 0.1670003!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 0.252!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label121.Tag = ""
        Me.Label121.Text = "Street Address"
        Me.Label121.Top = 6.565001!
        Me.Label121.Width = 1.0!
        Me.Label122.Height = 0.1670003!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 2.509!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label122.Tag = ""
        Me.Label122.Text = "City"
        Me.Label122.Top = 6.565001!
        Me.Label122.Width = 1.0!
        Me.Label123.Height = 0.1670003!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 4.278!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label123.Tag = ""
        Me.Label123.Text = "State"
        Me.Label123.Top = 6.565001!
        Me.Label123.Width = 0.3333335!
        Me.Label124.Height = 0.1670003!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 5.419!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label124.Tag = ""
        Me.Label124.Text = "Zip Code"
        Me.Label124.Top = 6.565001!
        Me.Label124.Width = 0.5080004!
        Me.Label125.Height = 0.1420007!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 0.266!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label125.Tag = ""
        Me.Label125.Text = "Signature"
        Me.Label125.Top = 6.815001!
        Me.Label125.Width = 1.0!
        Me.Label126.Height = 0.1420007!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 0.292!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label126.Tag = ""
        Me.Label126.Text = "Name of Person Completing This Form"
        Me.Label126.Top = 7.065001!
        Me.Label126.Width = 2.375!
        Me.Label127.Height = 0.1420007!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 5.440001!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label127.Tag = ""
        Me.Label127.Text = "Date"
        Me.Label127.Top = 6.815001!
        Me.Label127.Width = 1.0!
        Me.Label128.Height = 0.1420007!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 5.419!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label128.Tag = ""
        Me.Label128.Text = "Phone Number"
        Me.Label128.Top = 7.065001!
        Me.Label128.Width = 1.0!
        Me.Label131.Height = 0.4000006!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 0.209!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label131.Tag = ""
        Me.Label131.Text = resources.GetString("Label131.Text")
        Me.Label131.Top = 7.474001!
        Me.Label131.Width = 7.499333!
        Me.Label132.Height = 0.1500006!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 0.2226671!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label132.Tag = ""
        Me.Label132.Text = "Name"
        Me.Label132.Top = 8.057001!
        Me.Label132.Width = 1.0!
        Me.Line134.Height = 0.5!
        Me.Line134.Left = 4.611!
        Me.Line134.LineWeight = 0.0!
        Me.Line134.Name = "Line134"
        Me.Line134.Tag = ""
        Me.Line134.Top = 8.057001!
        Me.Line134.Width = 0.0!
        Me.Line134.X1 = 4.611!
        Me.Line134.X2 = 4.611!
        Me.Line134.Y1 = 8.057001!
        Me.Line134.Y2 = 8.557001!
        Me.Line136.Height = 0.0!
        Me.Line136.Left = 0.181!
        Me.Line136.LineWeight = 0.0!
        Me.Line136.Name = "Line136"
        Me.Line136.Tag = ""
        Me.Line136.Top = 8.557001!
        Me.Line136.Width = 7.636333!
        Me.Line136.X1 = 0.181!
        Me.Line136.X2 = 7.817333!
        Me.Line136.Y1 = 8.557001!
        Me.Line136.Y2 = 8.557001!
        Me.Label137.Height = 0.1500006!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 4.628001!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label137.Tag = ""
        Me.Label137.Text = "Phone Number"
        Me.Label137.Top = 8.057001!
        Me.Label137.Width = 1.0!
        Me.Label138.Height = 0.1500006!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 0.2226671!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label138.Tag = ""
        Me.Label138.Text = "Street Address"
        Me.Label138.Top = 8.307001!
        Me.Label138.Width = 1.0!
        Me.Label139.Height = 0.1500006!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 2.811!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label139.Tag = ""
        Me.Label139.Text = "City"
        Me.Label139.Top = 8.307001!
        Me.Label139.Width = 1.0!
        Me.Label140.Height = 0.1500006!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 4.628001!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label140.Tag = ""
        Me.Label140.Text = "State"
        Me.Label140.Top = 8.307001!
        Me.Label140.Width = 0.3333335!
        Me.Label141.Height = 0.1500006!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 5.793001!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label141.Tag = ""
        Me.Label141.Text = "Zip Code"
        Me.Label141.Top = 8.307001!
        Me.Label141.Width = 0.5080004!
        Me.CheckBox24.Height = 0.1667!
        Me.CheckBox24.Left = 0.04233299!
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Style = ""
        Me.CheckBox24.Text = "CheckBox15"
        Me.CheckBox24.Top = 7.494834!
        Me.CheckBox24.Width = 0.1806!
        Me.Label1.Height = 0.1670003!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 2.323166!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decorati" &
    "on: underline"
        Me.Label1.Tag = ""
        Me.Label1.Text = "can be"
        Me.Label1.Top = 7.612001!
        Me.Label1.Width = 0.49!
        Me.Line13.Height = 0.5!
        Me.Line13.Left = 4.278!
        Me.Line13.LineWeight = 0.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 6.315001!
        Me.Line13.Width = 0.0!
        Me.Line13.X1 = 4.278!
        Me.Line13.X2 = 4.278!
        Me.Line13.Y1 = 6.315001!
        Me.Line13.Y2 = 6.815001!
        Me.Line107.Height = 0.0!
        Me.Line107.Left = 0.201333!
        Me.Line107.LineWeight = 0.0!
        Me.Line107.Name = "Line107"
        Me.Line107.Tag = ""
        Me.Line107.Top = 6.315001!
        Me.Line107.Width = 7.507!
        Me.Line107.X1 = 0.201333!
        Me.Line107.X2 = 7.708333!
        Me.Line107.Y1 = 6.315001!
        Me.Line107.Y2 = 6.315001!
        Me.Line111.Height = 0.0!
        Me.Line111.Left = 0.201333!
        Me.Line111.LineWeight = 0.0!
        Me.Line111.Name = "Line111"
        Me.Line111.Tag = ""
        Me.Line111.Top = 6.565001!
        Me.Line111.Width = 7.507!
        Me.Line111.X1 = 0.201333!
        Me.Line111.X2 = 7.708333!
        Me.Line111.Y1 = 6.565001!
        Me.Line111.Y2 = 6.565001!
        Me.Line113.Height = 0.0!
        Me.Line113.Left = 0.201333!
        Me.Line113.LineWeight = 0.0!
        Me.Line113.Name = "Line113"
        Me.Line113.Tag = ""
        Me.Line113.Top = 6.815001!
        Me.Line113.Width = 7.507!
        Me.Line113.X1 = 0.201333!
        Me.Line113.X2 = 7.708333!
        Me.Line113.Y1 = 6.815001!
        Me.Line113.Y2 = 6.815001!
        Me.Line114.Height = 0.0!
        Me.Line114.Left = 0.201333!
        Me.Line114.LineWeight = 0.0!
        Me.Line114.Name = "Line114"
        Me.Line114.Tag = ""
        Me.Line114.Top = 7.065001!
        Me.Line114.Width = 7.507!
        Me.Line114.X1 = 0.201333!
        Me.Line114.X2 = 7.708333!
        Me.Line114.Y1 = 7.065001!
        Me.Line114.Y2 = 7.065001!
        Me.Line14.Height = 0.25!
        Me.Line14.Left = 5.793001!
        Me.Line14.LineWeight = 0.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 8.307001!
        Me.Line14.Width = 0.0001659393!
        Me.Line14.X1 = 5.793167!
        Me.Line14.X2 = 5.793001!
        Me.Line14.Y1 = 8.307001!
        Me.Line14.Y2 = 8.557001!
        Me.Line16.Height = 0.25!
        Me.Line16.Left = 2.800999!
        Me.Line16.LineWeight = 0.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 8.307001!
        Me.Line16.Width = 0.0!
        Me.Line16.X1 = 2.800999!
        Me.Line16.X2 = 2.800999!
        Me.Line16.Y1 = 8.307001!
        Me.Line16.Y2 = 8.557001!
        Me.Line135.Height = 0.0!
        Me.Line135.Left = 0.181!
        Me.Line135.LineWeight = 0.0!
        Me.Line135.Name = "Line135"
        Me.Line135.Tag = ""
        Me.Line135.Top = 8.307001!
        Me.Line135.Width = 7.636333!
        Me.Line135.X1 = 0.181!
        Me.Line135.X2 = 7.817333!
        Me.Line135.Y1 = 8.307001!
        Me.Line135.Y2 = 8.307001!
        Me.Line133.Height = 0.0!
        Me.Line133.Left = 0.181!
        Me.Line133.LineWeight = 0.0!
        Me.Line133.Name = "Line133"
        Me.Line133.Tag = ""
        Me.Line133.Top = 8.057001!
        Me.Line133.Width = 7.636333!
        Me.Line133.X1 = 0.181!
        Me.Line133.X2 = 7.817333!
        Me.Line133.Y1 = 8.057001!
        Me.Line133.Y2 = 8.057001!
        Ole1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jsample\Documents\CAREReport" &
    "2000(5.18).mdb"
        Ole1.SQL = "Select * from [qrptFamilyNOA_ST111]"
        Me.DataSource = Ole1
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.181!
        Me.PageSettings.Margins.Right = 0.181!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.059667!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupReportHeader1)
        Me.Sections.Add(Me.Page_3Header)
        Me.Sections.Add(Me.Header1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.Footer1)
        Me.Sections.Add(Me.Page_3Footer)
        Me.Sections.Add(Me.GroupReportFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal" &
            "; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: itali" &
            "c", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblBack_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblback_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfoPageCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfoPageNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPageNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFront, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label304, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label287, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label290, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label291, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label292, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
