Imports System
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST112))
        Me.Label316.Tag = ""
        Me.Label316.Text = "*TDD: aparato de telecomunicaciones para las personas sordas"
        Me.Label316.Top = 9.958333!
        Me.Label316.Width = 3.75!
        '
        'CheckBox1
        '
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 0.0417!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 3.63!
        Me.CheckBox1.Width = 0.1806!
        '
        'CheckBox2
        '
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 1.28!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 3.63!
        Me.CheckBox2.Width = 0.1806!
        '
        'CheckBox3
        '
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 2.862!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox1"
        Me.CheckBox3.Top = 3.625!
        Me.CheckBox3.Width = 0.1806!
        '
        'CheckBox4
        '
        Me.CheckBox4.Height = 0.1667!
        Me.CheckBox4.Left = 5.73!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = "CheckBox1"
        Me.CheckBox4.Top = 4.58!
        Me.CheckBox4.Width = 0.1806!
        '
        'CheckBox5
        '
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 4.23!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox1"
        Me.CheckBox5.Top = 4.583001!
        Me.CheckBox5.Width = 0.1806!
        '
        'CheckBox6
        '
        Me.CheckBox6.Height = 0.1667!
        Me.CheckBox6.Left = 7.27!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = "CheckBox1"
        Me.CheckBox6.Top = 4.578!
        Me.CheckBox6.Width = 0.1806!
        '
        'CheckBox7
        '
        Me.CheckBox7.Height = 0.1667!
        Me.CheckBox7.Left = 4.23!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = "CheckBox1"
        Me.CheckBox7.Top = 4.79!
        Me.CheckBox7.Width = 0.1806!
        '
        'CheckBox8
        '
        Me.CheckBox8.Height = 0.1667!
        Me.CheckBox8.Left = 4.23!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = "CheckBox1"
        Me.CheckBox8.Top = 6.23!
        Me.CheckBox8.Width = 0.1806!
        '
        'CheckBox9
        '
        Me.CheckBox9.Height = 0.1667!
        Me.CheckBox9.Left = 4.23!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = "CheckBox1"
        Me.CheckBox9.Top = 6.043!
        Me.CheckBox9.Width = 0.1806!
        '
        'CheckBox10
        '
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 4.23!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = "CheckBox1"
        Me.CheckBox10.Top = 8.41!
        Me.CheckBox10.Width = 0.1806!
        '
        'GroupCounterHeader
        '
        Me.GroupCounterHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTrustlineProvider, Me.Label317, Me.Label34, Me.Label43, Me.Line53, Me.Label21, Me.Label22, Me.Line265, Me.Line266, Me.Line267, Me.Line268, Me.Line269, Me.Line270, Me.Line271, Me.Line272, Me.Text281, Me.Text282, Me.CityStateZip, Me.Label46, Me.Line44, Me.Line45, Me.txtNOAText2, Me.txtNOAText3, Me.Label25, Me.Label296, Me.txtStartDate, Me.txtEndDate, Me.Label297, Me.Label298, Me.Label318, Me.Label319, Me.Label320, Me.Label330, Me.Label334, Me.Label335, Me.Label345, Me.ChildName1, Me.ProviderName1, Me.Label336, Me.Label321, Me.Text322, Me.Text323, Me.Label324, Me.Label325, Me.Label326, Me.Label327, Me.Text328, Me.Text329, Me.Label331, Me.Label332, Me.Text333, Me.Text334, Me.Label337, Me.Label338, Me.Label339, Me.Label340, Me.Text341, Me.Text342, Me.Label299, Me.Label344, Me.Text345, Me.Text346, Me.Line347, Me.Line348, Me.Line349, Me.Line350, Me.Line351, Me.Line352, Me.Line353, Me.Line354, Me.Line355, Me.Line356, Me.Line358, Me.Line359, Me.Line360, Me.Line361, Me.Line362, Me.Label39, Me.Label40, Me.Label263, Me.Label300, Me.Label301, Me.Label302, Me.Label303, Me.Label309, Me.Label295, Me.Label323, Me.Text365, Me.Text366, Me.Text367, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.Label11, Me.Line1, Me.Label13, Me.Line2, Me.Label15, Me.Line4, Me.Label23, Me.Line6, Me.Label24, Me.Line8, Me.Label26, Me.Line10, Me.Label28, Me.Line12, Me.Label44, Me.Line14, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.Line16, Me.Label47, Me.Label51, Me.TextBox9, Me.Label53})
        Me.GroupCounterHeader.DataField = "GroupCounter"
        Me.GroupCounterHeader.Height = 10.2!
        Me.GroupCounterHeader.Name = "GroupCounterHeader"
        '
        'Label34
        '
        Me.Label34.Height = 0.5833333!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.1666667!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label34.Tag = ""
        Me.Label34.Text = resources.GetString("Label34.Text")
        Me.Label34.Top = 4.208333!
        Me.Label34.Width = 3.625!
        '
        'Label43
        '
        Me.Label43.Height = 0.5!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 4.041667!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = resources.GetString("Label43.Text")
        Me.Label43.Top = 8.041667!
        Me.Label43.Width = 3.937334!
        '
        'Line53
        '
        Me.Line53.Height = 5.760417!
        Me.Line53.Left = 3.864583!
        Me.Line53.LineWeight = 5.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 4.083333!
        Me.Line53.Width = 0.0!
        Me.Line53.X1 = 3.864583!
        Me.Line53.X2 = 3.864583!
        Me.Line53.Y1 = 4.083333!
        Me.Line53.Y2 = 9.84375!
        '
        'Label21
        '
        Me.Label21.Height = 0.46875!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 4.041667!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "¿Preguntas? Llame al trabajador en la oficnia mencionada arriba. Usted también pue" &
    "de llamar si cree que esta notificación es incorrecta."
        Me.Label21.Top = 3.0!
        Me.Label21.Width = 3.958333!
        '
        'Label22
        '
        Me.Label22.Height = 0.3229167!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.041667!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Audencia Estatal: Si usted cree que esta acción es incorrecta, puede solicitar un" &
    "a audencia. El reverso de esta página le dice cómo."
        Me.Label22.Top = 3.5!
        Me.Label22.Width = 3.937334!
        '
        'Line265
        '
        Me.Line265.Height = 0.208333!
        Me.Line265.Left = 0.04166668!
        Me.Line265.LineWeight = 0.0!
        Me.Line265.Name = "Line265"
        Me.Line265.Tag = ""
        Me.Line265.Top = 3.291667!
        Me.Line265.Width = 0.0!
        Me.Line265.X1 = 0.04166668!
        Me.Line265.X2 = 0.04166668!
        Me.Line265.Y1 = 3.291667!
        Me.Line265.Y2 = 3.5!
        '
        'Line266
        '
        Me.Line266.Height = 0.0!
        Me.Line266.Left = 0.04166668!
        Me.Line266.LineWeight = 0.0!
        Me.Line266.Name = "Line266"
        Me.Line266.Tag = ""
        Me.Line266.Top = 3.291667!
        Me.Line266.Width = 0.2916666!
        Me.Line266.X1 = 0.04166668!
        Me.Line266.X2 = 0.3333333!
        Me.Line266.Y1 = 3.291667!
        Me.Line266.Y2 = 3.291667!
        '
        'Line267
        '
        Me.Line267.Height = 0.208333!
        Me.Line267.Left = 0.04166668!
        Me.Line267.LineWeight = 0.0!
        Me.Line267.Name = "Line267"
        Me.Line267.Tag = ""
        Me.Line267.Top = 3.75!
        Me.Line267.Width = 0.0!
        Me.Line267.X1 = 0.04166668!
        Me.Line267.X2 = 0.04166668!
        Me.Line267.Y1 = 3.75!
        Me.Line267.Y2 = 3.958333!
        '
        'Line268
        '
        Me.Line268.Height = 0.0!
        Me.Line268.Left = 0.04166668!
        Me.Line268.LineWeight = 0.0!
        Me.Line268.Name = "Line268"
        Me.Line268.Tag = ""
        Me.Line268.Top = 3.958333!
        Me.Line268.Width = 0.2916666!
        Me.Line268.X1 = 0.04166668!
        Me.Line268.X2 = 0.3333333!
        Me.Line268.Y1 = 3.958333!
        Me.Line268.Y2 = 3.958333!
        '
        'Line269
        '
        Me.Line269.Height = 0.208333!
        Me.Line269.Left = 3.041667!
        Me.Line269.LineWeight = 0.0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 3.75!
        Me.Line269.Width = 0.0!
        Me.Line269.X1 = 3.041667!
        Me.Line269.X2 = 3.041667!
        Me.Line269.Y1 = 3.75!
        Me.Line269.Y2 = 3.958333!
        '
        'Line270
        '
        Me.Line270.Height = 0.0!
        Me.Line270.Left = 2.75!
        Me.Line270.LineWeight = 0.0!
        Me.Line270.Name = "Line270"
        Me.Line270.Tag = ""
        Me.Line270.Top = 3.958333!
        Me.Line270.Width = 0.291667!
        Me.Line270.X1 = 2.75!
        Me.Line270.X2 = 3.041667!
        Me.Line270.Y1 = 3.958333!
        Me.Line270.Y2 = 3.958333!
        '
        'Line271
        '
        Me.Line271.Height = 0.208333!
        Me.Line271.Left = 3.041667!
        Me.Line271.LineWeight = 0.0!
        Me.Line271.Name = "Line271"
        Me.Line271.Tag = ""
        Me.Line271.Top = 3.291667!
        Me.Line271.Width = 0.0!
        Me.Line271.X1 = 3.041667!
        Me.Line271.X2 = 3.041667!
        Me.Line271.Y1 = 3.291667!
        Me.Line271.Y2 = 3.5!
        '
        'Line272
        '
        Me.Line272.Height = 0.0!
        Me.Line272.Left = 2.75!
        Me.Line272.LineWeight = 0.0!
        Me.Line272.Name = "Line272"
        Me.Line272.Tag = ""
        Me.Line272.Top = 3.291667!
        Me.Line272.Width = 0.291667!
        Me.Line272.X1 = 2.75!
        Me.Line272.X2 = 3.041667!
        Me.Line272.Y1 = 3.291667!
        Me.Line272.Y2 = 3.291667!
        '
        'Text281
        '
        Me.Text281.CanGrow = False
        Me.Text281.DataField = "FamilyName"
        Me.Text281.Height = 0.1666667!
        Me.Text281.Left = 0.156!
        Me.Text281.Name = "Text281"
        Me.Text281.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text281.Tag = ""
        Me.Text281.Text = "FamilyName"
        Me.Text281.Top = 3.333!
        Me.Text281.Width = 2.833333!
        '
        'Text282
        '
        Me.Text282.CanGrow = False
        Me.Text282.DataField = "StreetAddress"
        Me.Text282.Height = 0.1666667!
        Me.Text282.Left = 0.1666667!
        Me.Text282.Name = "Text282"
        Me.Text282.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text282.Tag = ""
        Me.Text282.Text = "StreetAddress"
        Me.Text282.Top = 3.541667!
        Me.Text282.Width = 2.833333!
        '
        'CityStateZip
        '
        Me.CityStateZip.CanGrow = False
        Me.CityStateZip.DataField = "CityStateZipCode"
        Me.CityStateZip.Height = 0.1666667!
        Me.CityStateZip.Left = 0.1666667!
        Me.CityStateZip.Name = "CityStateZip"
        Me.CityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.CityStateZip.Tag = ""
        Me.CityStateZip.Text = "=([CityState]) & "" "" & (FormatField([ZipCode],""ZipCode""))"
        Me.CityStateZip.Top = 3.75!
        Me.CityStateZip.Width = 2.833333!
        '
        'Label46
        '
        Me.Label46.Height = 0.125!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.04166668!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label46.Tag = ""
        Me.Label46.Text = "ST1-12 (Rev. 06/10) SPANISH"
        Me.Label46.Top = 9.895833!
        Me.Label46.Width = 1.625!
        '
        'Line44
        '
        Me.Line44.Height = 0.01033306!
        Me.Line44.Left = 0!
        Me.Line44.LineWeight = 0.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Tag = ""
        Me.Line44.Top = 9.823!
        Me.Line44.Width = 8.0!
        Me.Line44.X1 = 0!
        Me.Line44.X2 = 8.0!
        Me.Line44.Y1 = 9.833333!
        Me.Line44.Y2 = 9.823!
        '
        'Line45
        '
        Me.Line45.Height = 0.0!
        Me.Line45.Left = 0!
        Me.Line45.LineWeight = 0.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 9.875!
        Me.Line45.Width = 8.0!
        Me.Line45.X1 = 0!
        Me.Line45.X2 = 8.0!
        Me.Line45.Y1 = 9.875!
        Me.Line45.Y2 = 9.875!
        '
        'txtNOAText2
        '
        Me.txtNOAText2.CanGrow = False
        Me.txtNOAText2.DataField = "NOAText2"
        Me.txtNOAText2.Height = 0.5416667!
        Me.txtNOAText2.Left = 4.041667!
        Me.txtNOAText2.Name = "txtNOAText2"
        Me.txtNOAText2.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtNOAText2.Tag = ""
        Me.txtNOAText2.Text = "=UCase([NOAText2])"
        Me.txtNOAText2.Top = 9.25!
        Me.txtNOAText2.Width = 3.937334!
        '
        'txtNOAText3
        '
        Me.txtNOAText3.CanGrow = False
        Me.txtNOAText3.DataField = "NOAText3"
        Me.txtNOAText3.Height = 0.289!
        Me.txtNOAText3.Left = 1.833!
        Me.txtNOAText3.Name = "txtNOAText3"
        Me.txtNOAText3.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtNOAText3.Tag = ""
        Me.txtNOAText3.Text = "=UCase([NOAText3])"
        Me.txtNOAText3.Top = 9.895!
        Me.txtNOAText3.Width = 6.125!
        '
        'Label25
        '
        Me.Label25.Height = 0.1666667!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "(ADDRESSEE)"
        Me.Label25.Top = 3.0!
        Me.Label25.Width = 1.166667!
        '
        'Label296
        '
        Me.Label296.Height = 0.1666667!
        Me.Label296.HyperLink = Nothing
        Me.Label296.Left = 0!
        Me.Label296.Name = "Label296"
        Me.Label296.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label296.Tag = ""
        Me.Label296.Text = "El Condado aprobó su necesidad de servicios de cuidado infantil:"
        Me.Label296.Top = 4.0!
        Me.Label296.Width = 3.833333!
        '
        'txtTrustlineProvider
        '
        Me.txtTrustlineProvider.DataField = "TrustlineProvider"
        Me.txtTrustlineProvider.Height = 0.1458328!
        Me.txtTrustlineProvider.Left = 2.187!
        Me.txtTrustlineProvider.Name = "txtTrustlineProvider"
        Me.txtTrustlineProvider.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtTrustlineProvider.Tag = ""
        Me.txtTrustlineProvider.Text = "TrustlineProvider"
        Me.txtTrustlineProvider.Top = 7.26!
        Me.txtTrustlineProvider.Width = 1.479167!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1458333!
        Me.txtStartDate.Left = 0.7708333!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 4.197917!
        Me.txtStartDate.Width = 0.6979167!
        '
        'txtEndDate
        '
        Me.txtEndDate.DataField = "StopDate"
        Me.txtEndDate.Height = 0.1458333!
        Me.txtEndDate.Left = 1.864583!
        Me.txtEndDate.Name = "txtEndDate"
        Me.txtEndDate.OutputFormat = resources.GetString("txtEndDate.OutputFormat")
        Me.txtEndDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtEndDate.Tag = ""
        Me.txtEndDate.Text = "StopDate"
        Me.txtEndDate.Top = 4.197917!
        Me.txtEndDate.Width = 0.6979167!
        '
        'Label297
        '
        Me.Label297.Height = 0.5729167!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 0.1666667!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label297.Tag = ""
        Me.Label297.Text = resources.GetString("Label297.Text")
        Me.Label297.Top = 4.75!
        Me.Label297.Width = 3.625!
        '
        'Label298
        '
        Me.Label298.Height = 0.4479167!
        Me.Label298.HyperLink = Nothing
        Me.Label298.Left = 0.1666667!
        Me.Label298.Name = "Label298"
        Me.Label298.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label298.Tag = ""
        Me.Label298.Text = "La tarifa es la que su proveedor de cuidado infantil cobra o lo máximo que podemos" &
    " pagar basados en el costo de cuidado infantil en su área, cualquiera que sea me" &
    "nos. "
        Me.Label298.Top = 6.833334!
        Me.Label298.Width = 3.625!
        '
        'Label318
        '
        Me.Label318.Height = 0.59375!
        Me.Label318.HyperLink = Nothing
        Me.Label318.Left = 0.1666667!
        Me.Label318.Name = "Label318"
        Me.Label318.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label318.Tag = ""
        Me.Label318.Text = resources.GetString("Label318.Text")
        Me.Label318.Top = 7.53125!
        Me.Label318.Width = 3.65625!
        '
        'Label319
        '
        Me.Label319.Height = 1.0625!
        Me.Label319.HyperLink = Nothing
        Me.Label319.Left = 0.1666667!
        Me.Label319.Name = "Label319"
        Me.Label319.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label319.Tag = ""
        Me.Label319.Text = resources.GetString("Label319.Text")
        Me.Label319.Top = 8.072917!
        Me.Label319.Width = 3.65625!
        '
        'Label320
        '
        Me.Label320.Height = 0.8229167!
        Me.Label320.HyperLink = Nothing
        Me.Label320.Left = 0.1666667!
        Me.Label320.Name = "Label320"
        Me.Label320.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label320.Tag = ""
        Me.Label320.Text = resources.GetString("Label320.Text")
        Me.Label320.Top = 9.0!
        Me.Label320.Width = 3.666667!
        '
        'Label330
        '
        Me.Label330.Height = 0.125!
        Me.Label330.HyperLink = Nothing
        Me.Label330.Left = 0.1458333!
        Me.Label330.Name = "Label330"
        Me.Label330.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label330.Tag = ""
        Me.Label330.Text = "Nombre del niño:"
        Me.Label330.Top = 5.322917!
        Me.Label330.Width = 1.25!
        '
        'Label334
        '
        Me.Label334.Height = 0.125!
        Me.Label334.HyperLink = Nothing
        Me.Label334.Left = 1.604167!
        Me.Label334.Name = "Label334"
        Me.Label334.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label334.Tag = ""
        Me.Label334.Text = "Nombre del proveedor:"
        Me.Label334.Top = 5.322917!
        Me.Label334.Width = 1.333333!
        '
        'Label335
        '
        Me.Label335.Height = 0.125!
        Me.Label335.HyperLink = Nothing
        Me.Label335.Left = 1.604167!
        Me.Label335.Name = "Label335"
        Me.Label335.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label335.Tag = ""
        Me.Label335.Text = "Tarifa:"
        Me.Label335.Top = 5.572917!
        Me.Label335.Width = 0.53125!
        '
        'Label345
        '
        Me.Label345.Height = 0.125!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 0.1458333!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label345.Tag = ""
        Me.Label345.Text = "Horas de cuidado infantil:"
        Me.Label345.Top = 5.572917!
        Me.Label345.Width = 1.3125!
        '
        'ChildName1
        '
        Me.ChildName1.CanGrow = False
        Me.ChildName1.DataField = "ChildName1"
        Me.ChildName1.Height = 0.125!
        Me.ChildName1.Left = 0.1458333!
        Me.ChildName1.Name = "ChildName1"
        Me.ChildName1.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.ChildName1.Tag = ""
        Me.ChildName1.Text = "ChildName1"
        Me.ChildName1.Top = 5.447917!
        Me.ChildName1.Width = 1.416667!
        '
        'ProviderName1
        '
        Me.ProviderName1.CanGrow = False
        Me.ProviderName1.DataField = "ProviderName1"
        Me.ProviderName1.Height = 0.125!
        Me.ProviderName1.Left = 1.604167!
        Me.ProviderName1.Name = "ProviderName1"
        Me.ProviderName1.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.ProviderName1.Tag = ""
        Me.ProviderName1.Text = "ProviderName1"
        Me.ProviderName1.Top = 5.447917!
        Me.ProviderName1.Width = 1.416667!
        '
        'Label336
        '
        Me.Label336.Height = 0.1354167!
        Me.Label336.HyperLink = Nothing
        Me.Label336.Left = 3.072917!
        Me.Label336.Name = "Label336"
        Me.Label336.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label336.Tag = ""
        Me.Label336.Text = "Límite de pago:"
        Me.Label336.Top = 5.322917!
        Me.Label336.Width = 0.7500831!
        '
        'Label321
        '
        Me.Label321.Height = 0.1458333!
        Me.Label321.HyperLink = Nothing
        Me.Label321.Left = 3.083333!
        Me.Label321.Name = "Label321"
        Me.Label321.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label321.Tag = ""
        Me.Label321.Text = "$"
        Me.Label321.Top = 5.447917!
        Me.Label321.Width = 0.1041667!
        '
        'Text322
        '
        Me.Text322.CanGrow = False
        Me.Text322.DataField = "ChildCareHours1"
        Me.Text322.Height = 0.125!
        Me.Text322.Left = 0.1458333!
        Me.Text322.Name = "Text322"
        Me.Text322.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.Text322.Tag = ""
        Me.Text322.Text = "ChildCareHours1"
        Me.Text322.Top = 5.697917!
        Me.Text322.Width = 1.416667!
        '
        'Text323
        '
        Me.Text323.CanGrow = False
        Me.Text323.DataField = "Rate1"
        Me.Text323.Height = 0.125!
        Me.Text323.Left = 1.604167!
        Me.Text323.Name = "Text323"
        Me.Text323.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text323.Tag = ""
        Me.Text323.Text = "Rate1"
        Me.Text323.Top = 5.697917!
        Me.Text323.Width = 1.416667!
        '
        'Label324
        '
        Me.Label324.Height = 0.125!
        Me.Label324.HyperLink = Nothing
        Me.Label324.Left = 0.1458333!
        Me.Label324.Name = "Label324"
        Me.Label324.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label324.Tag = ""
        Me.Label324.Text = "Nombre del niño:"
        Me.Label324.Top = 5.822917!
        Me.Label324.Width = 1.25!
        '
        'Label325
        '
        Me.Label325.Height = 0.125!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 1.604167!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label325.Tag = ""
        Me.Label325.Text = "Nombre del proveedor:"
        Me.Label325.Top = 5.822917!
        Me.Label325.Width = 1.229167!
        '
        'Label326
        '
        Me.Label326.Height = 0.125!
        Me.Label326.HyperLink = Nothing
        Me.Label326.Left = 1.604167!
        Me.Label326.Name = "Label326"
        Me.Label326.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label326.Tag = ""
        Me.Label326.Text = "Tarifa:"
        Me.Label326.Top = 6.072917!
        Me.Label326.Width = 0.53125!
        '
        'Label327
        '
        Me.Label327.Height = 0.125!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 0.1458333!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label327.Tag = ""
        Me.Label327.Text = "Horas de cuidado infantil:"
        Me.Label327.Top = 6.072917!
        Me.Label327.Width = 1.3125!
        '
        'Text328
        '
        Me.Text328.CanGrow = False
        Me.Text328.DataField = "ChildName2"
        Me.Text328.Height = 0.125!
        Me.Text328.Left = 0.1458333!
        Me.Text328.Name = "Text328"
        Me.Text328.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.Text328.Tag = ""
        Me.Text328.Text = "ChildName2"
        Me.Text328.Top = 5.947917!
        Me.Text328.Width = 1.415972!
        '
        'Text329
        '
        Me.Text329.CanGrow = False
        Me.Text329.DataField = "ProviderName2"
        Me.Text329.Height = 0.125!
        Me.Text329.Left = 1.604167!
        Me.Text329.Name = "Text329"
        Me.Text329.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text329.Tag = ""
        Me.Text329.Text = "ProviderName2"
        Me.Text329.Top = 5.947917!
        Me.Text329.Width = 1.415972!
        '
        'Label331
        '
        Me.Label331.Height = 0.1354167!
        Me.Label331.HyperLink = Nothing
        Me.Label331.Left = 3.072917!
        Me.Label331.Name = "Label331"
        Me.Label331.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label331.Tag = ""
        Me.Label331.Text = "Límite de pago:"
        Me.Label331.Top = 5.822917!
        Me.Label331.Width = 0.7500831!
        '
        'Label332
        '
        Me.Label332.Height = 0.1458333!
        Me.Label332.HyperLink = Nothing
        Me.Label332.Left = 3.083333!
        Me.Label332.Name = "Label332"
        Me.Label332.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label332.Tag = ""
        Me.Label332.Text = "$"
        Me.Label332.Top = 5.947917!
        Me.Label332.Width = 0.1041667!
        '
        'Text333
        '
        Me.Text333.CanGrow = False
        Me.Text333.DataField = "ChildCareHours2"
        Me.Text333.Height = 0.125!
        Me.Text333.Left = 0.1458333!
        Me.Text333.Name = "Text333"
        Me.Text333.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.Text333.Tag = ""
        Me.Text333.Text = "ChildCareHours2"
        Me.Text333.Top = 6.197917!
        Me.Text333.Width = 1.415972!
        '
        'Text334
        '
        Me.Text334.CanGrow = False
        Me.Text334.DataField = "Rate2"
        Me.Text334.Height = 0.125!
        Me.Text334.Left = 1.604167!
        Me.Text334.Name = "Text334"
        Me.Text334.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text334.Tag = ""
        Me.Text334.Text = "Rate2"
        Me.Text334.Top = 6.197917!
        Me.Text334.Width = 1.415972!
        '
        'Label337
        '
        Me.Label337.Height = 0.125!
        Me.Label337.HyperLink = Nothing
        Me.Label337.Left = 0.1458333!
        Me.Label337.Name = "Label337"
        Me.Label337.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label337.Tag = ""
        Me.Label337.Text = "Nombre del niño:"
        Me.Label337.Top = 6.322917!
        Me.Label337.Width = 1.25!
        '
        'Label338
        '
        Me.Label338.Height = 0.125!
        Me.Label338.HyperLink = Nothing
        Me.Label338.Left = 1.604167!
        Me.Label338.Name = "Label338"
        Me.Label338.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label338.Tag = ""
        Me.Label338.Text = "Nombre del proveedor:"
        Me.Label338.Top = 6.322917!
        Me.Label338.Width = 1.229167!
        '
        'Label339
        '
        Me.Label339.Height = 0.125!
        Me.Label339.HyperLink = Nothing
        Me.Label339.Left = 1.604167!
        Me.Label339.Name = "Label339"
        Me.Label339.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label339.Tag = ""
        Me.Label339.Text = "Tarifa:"
        Me.Label339.Top = 6.572917!
        Me.Label339.Width = 0.53125!
        '
        'Label340
        '
        Me.Label340.Height = 0.125!
        Me.Label340.HyperLink = Nothing
        Me.Label340.Left = 0.1458333!
        Me.Label340.Name = "Label340"
        Me.Label340.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label340.Tag = ""
        Me.Label340.Text = "Horas de cuidado infantil:"
        Me.Label340.Top = 6.572917!
        Me.Label340.Width = 1.3125!
        '
        'Text341
        '
        Me.Text341.CanGrow = False
        Me.Text341.DataField = "ChildName3"
        Me.Text341.Height = 0.125!
        Me.Text341.Left = 0.1458333!
        Me.Text341.Name = "Text341"
        Me.Text341.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.Text341.Tag = ""
        Me.Text341.Text = "ChildName3"
        Me.Text341.Top = 6.447917!
        Me.Text341.Width = 1.415972!
        '
        'Text342
        '
        Me.Text342.CanGrow = False
        Me.Text342.DataField = "ProviderName3"
        Me.Text342.Height = 0.125!
        Me.Text342.Left = 1.604167!
        Me.Text342.Name = "Text342"
        Me.Text342.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text342.Tag = ""
        Me.Text342.Text = "ProviderName3"
        Me.Text342.Top = 6.447917!
        Me.Text342.Width = 1.415972!
        '
        'Label299
        '
        Me.Label299.Height = 0.1354167!
        Me.Label299.HyperLink = Nothing
        Me.Label299.Left = 3.072917!
        Me.Label299.Name = "Label299"
        Me.Label299.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label299.Tag = ""
        Me.Label299.Text = "Límite de pago:"
        Me.Label299.Top = 6.322917!
        Me.Label299.Width = 0.7190832!
        '
        'Label344
        '
        Me.Label344.Height = 0.1458333!
        Me.Label344.HyperLink = Nothing
        Me.Label344.Left = 3.083333!
        Me.Label344.Name = "Label344"
        Me.Label344.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label344.Tag = ""
        Me.Label344.Text = "$"
        Me.Label344.Top = 6.447917!
        Me.Label344.Width = 0.1041667!
        '
        'Text345
        '
        Me.Text345.CanGrow = False
        Me.Text345.DataField = "ChildCareHours3"
        Me.Text345.Height = 0.125!
        Me.Text345.Left = 0.1458333!
        Me.Text345.Name = "Text345"
        Me.Text345.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text345.Tag = ""
        Me.Text345.Text = "ChildCareHours3"
        Me.Text345.Top = 6.697917!
        Me.Text345.Width = 1.415972!
        '
        'Text346
        '
        Me.Text346.CanGrow = False
        Me.Text346.DataField = "Rate3"
        Me.Text346.Height = 0.125!
        Me.Text346.Left = 1.604167!
        Me.Text346.Name = "Text346"
        Me.Text346.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text346.Tag = ""
        Me.Text346.Text = "Rate3"
        Me.Text346.Top = 6.697917!
        Me.Text346.Width = 1.415972!
        '
        'Line347
        '
        Me.Line347.Height = 1.5!
        Me.Line347.Left = 1.583333!
        Me.Line347.LineWeight = 0.0!
        Me.Line347.Name = "Line347"
        Me.Line347.Tag = ""
        Me.Line347.Top = 5.322917!
        Me.Line347.Width = 0.0!
        Me.Line347.X1 = 1.583333!
        Me.Line347.X2 = 1.583333!
        Me.Line347.Y1 = 5.322917!
        Me.Line347.Y2 = 6.822917!
        '
        'Line348
        '
        Me.Line348.Height = 1.5!
        Me.Line348.Left = 0.1458333!
        Me.Line348.LineWeight = 0.0!
        Me.Line348.Name = "Line348"
        Me.Line348.Tag = ""
        Me.Line348.Top = 5.333334!
        Me.Line348.Width = 0.0!
        Me.Line348.X1 = 0.1458333!
        Me.Line348.X2 = 0.1458333!
        Me.Line348.Y1 = 5.333334!
        Me.Line348.Y2 = 6.833334!
        '
        'Line349
        '
        Me.Line349.Height = 1.510417!
        Me.Line349.Left = 3.0625!
        Me.Line349.LineWeight = 0.0!
        Me.Line349.Name = "Line349"
        Me.Line349.Tag = ""
        Me.Line349.Top = 5.322917!
        Me.Line349.Width = 0.0!
        Me.Line349.X1 = 3.0625!
        Me.Line349.X2 = 3.0625!
        Me.Line349.Y1 = 5.322917!
        Me.Line349.Y2 = 6.833334!
        '
        'Line350
        '
        Me.Line350.Height = 0.0!
        Me.Line350.Left = 0.1458333!
        Me.Line350.LineWeight = 0.0!
        Me.Line350.Name = "Line350"
        Me.Line350.Tag = ""
        Me.Line350.Top = 5.822917!
        Me.Line350.Width = 2.96875!
        Me.Line350.X1 = 0.1458333!
        Me.Line350.X2 = 3.114583!
        Me.Line350.Y1 = 5.822917!
        Me.Line350.Y2 = 5.822917!
        '
        'Line351
        '
        Me.Line351.Height = 0.0!
        Me.Line351.Left = 0.1458333!
        Me.Line351.LineWeight = 0.0!
        Me.Line351.Name = "Line351"
        Me.Line351.Tag = ""
        Me.Line351.Top = 6.322917!
        Me.Line351.Width = 2.96875!
        Me.Line351.X1 = 0.1458333!
        Me.Line351.X2 = 3.114583!
        Me.Line351.Y1 = 6.322917!
        Me.Line351.Y2 = 6.322917!
        '
        'Line352
        '
        Me.Line352.Height = 0.0!
        Me.Line352.Left = 0.146!
        Me.Line352.LineWeight = 0.0!
        Me.Line352.Name = "Line352"
        Me.Line352.Tag = ""
        Me.Line352.Top = 6.833!
        Me.Line352.Width = 2.927084!
        Me.Line352.X1 = 0.146!
        Me.Line352.X2 = 3.073084!
        Me.Line352.Y1 = 6.833!
        Me.Line352.Y2 = 6.833!
        '
        'Line353
        '
        Me.Line353.Height = 0.0!
        Me.Line353.Left = 0.1458333!
        Me.Line353.LineWeight = 0.0!
        Me.Line353.Name = "Line353"
    End Sub

End Class
