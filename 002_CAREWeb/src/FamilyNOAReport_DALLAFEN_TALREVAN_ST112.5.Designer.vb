Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVAN_ST112))
        Me.Label314.Name = "Label314"
        Me.Label314.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        Me.Label314.Tag = ""
        Me.Label314.Text = "NA BACK 9"
        Me.Label314.Top = 10.04167!
        Me.Label314.Width = 0.5!
        '
        'Label9
        '
        Me.Label9.Height = 0.125!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.5!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "(REPLACES NA BACK 8 AND EP 5) REQUIRED FORM - NO SUBSTITUTE PERMITTED"
        Me.Label9.Top = 10.04167!
        Me.Label9.Width = 4.25!
        '
        'CheckBox1
        '
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 1.1667!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 3.05!
        Me.CheckBox1.Width = 0.1806!
        '
        'CheckBox2
        '
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 2.0!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 3.05!
        Me.CheckBox2.Width = 0.1806!
        '
        'CheckBox3
        '
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 3.0833!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 3.05!
        Me.CheckBox3.Width = 0.1806!
        '
        'CheckBox4
        '
        Me.CheckBox4.Height = 0.1667!
        Me.CheckBox4.Left = 4.25!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 4.3125!
        Me.CheckBox4.Width = 0.1806!
        '
        'CheckBox5
        '
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 5.0833!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        Me.CheckBox5.Top = 4.3125!
        Me.CheckBox5.Width = 0.1806!
        '
        'CheckBox6
        '
        Me.CheckBox6.Height = 0.1667!
        Me.CheckBox6.Left = 6.1667!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = ""
        Me.CheckBox6.Top = 4.3125!
        Me.CheckBox6.Width = 0.1806!
        '
        'CheckBox7
        '
        Me.CheckBox7.Height = 0.1667!
        Me.CheckBox7.Left = 4.25!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        Me.CheckBox7.Top = 6.0625!
        Me.CheckBox7.Width = 0.1806!
        '
        'CheckBox8
        '
        Me.CheckBox8.Height = 0.1667!
        Me.CheckBox8.Left = 4.25!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = ""
        Me.CheckBox8.Top = 6.3125!
        Me.CheckBox8.Width = 0.1806!
        '
        'CheckBox9
        '
        Me.CheckBox9.Height = 0.1667!
        Me.CheckBox9.Left = 4.25!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = ""
        Me.CheckBox9.Top = 8.4375!
        Me.CheckBox9.Width = 0.1806!
        '
        'GroupCounterHeader
        '
        Me.GroupCounterHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTrustlineProvider, Me.txtStartDate, Me.txtEndDate, Me.Label39, Me.Label40, Me.Line53, Me.Label263, Me.Label46, Me.Line44, Me.Line45, Me.Label261, Me.Label262, Me.Label264, Me.Line265, Me.Line266, Me.Line267, Me.Line268, Me.Line269, Me.Line270, Me.Line271, Me.Line272, Me.Text281, Me.Text282, Me.Text283, Me.txtNOAText2, Me.txtNOAText3, Me.Label294, Me.Label296, Me.Label297, Me.Label298, Me.Label299, Me.Label300, Me.Label295, Me.Label301, Me.Label303, Me.Label315, Me.Label316, Me.Label318, Me.Label319, Me.Label320, Me.Label330, Me.Label334, Me.Label335, Me.Label345, Me.txtChildName1, Me.txtProviderName1, Me.Label336, Me.Label321, Me.txtChildCareHours1, Me.txtRate1, Me.Label324, Me.Label325, Me.Label326, Me.Label327, Me.txtChildName2, Me.txtProviderName2, Me.Label331, Me.Label332, Me.txtChildCareHours2, Me.txtRate2, Me.Label337, Me.Label338, Me.Label339, Me.Label340, Me.txtChildName3, Me.txtProviderName3, Me.Label343, Me.Label344, Me.txtChildCareHours3, Me.txtRate3, Me.Line347, Me.Line348, Me.Line349, Me.Line350, Me.Line351, Me.Line352, Me.Line353, Me.Line354, Me.Line355, Me.Line356, Me.Line358, Me.Line359, Me.Line360, Me.Line361, Me.Line362, Me.txtOtherRateDescription1, Me.txtOtherRateDescription2, Me.txtOtherRateDescription3, Me.Label34, Me.Label317, Me.CheckBox13, Me.CheckBox12, Me.CheckBox11, Me.TextBox1, Me.Label4, Me.Line1, Me.Label5, Me.Line2, Me.Label6, Me.Line3, Me.Label8, Me.Line4, Me.Label10, Me.Line5, Me.Label11, Me.Line6, Me.Label12, Me.Line7, Me.Label13, Me.Line8, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.Label14, Me.Label15, Me.Line9, Me.TextBox9, Me.Label16})
        Me.GroupCounterHeader.DataField = "GroupCounter"
        Me.GroupCounterHeader.Height = 10.2!
        Me.GroupCounterHeader.Name = "GroupCounterHeader"
        '
        'txtTrustlineProvider
        '
        Me.txtTrustlineProvider.DataField = "TrustlineProvider"
        Me.txtTrustlineProvider.Height = 0.1458333!
        Me.txtTrustlineProvider.Left = 1.97875!
        Me.txtTrustlineProvider.Name = "txtTrustlineProvider"
        Me.txtTrustlineProvider.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtTrustlineProvider.Tag = ""
        Me.txtTrustlineProvider.Text = "TrustlineProvider"
        Me.txtTrustlineProvider.Top = 6.791667!
        Me.txtTrustlineProvider.Width = 1.302083!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1458333!
        Me.txtStartDate.Left = 0.5620833!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 3.739583!
        Me.txtStartDate.Width = 0.6979167!
        '
        'txtEndDate
        '
        Me.txtEndDate.DataField = "StopDate"
        Me.txtEndDate.Height = 0.1458333!
        Me.txtEndDate.Left = 1.562083!
        Me.txtEndDate.Name = "txtEndDate"
        Me.txtEndDate.OutputFormat = resources.GetString("txtEndDate.OutputFormat")
        Me.txtEndDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtEndDate.Tag = ""
        Me.txtEndDate.Text = "StopDate"
        Me.txtEndDate.Top = 3.739583!
        Me.txtEndDate.Width = 0.6979166!
        '
        'Label39
        '
        Me.Label39.Height = 0.3645833!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 4.01!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-size: 26pt; font-weight: bold; text-align: left"
        Me.Label39.Tag = ""
        Me.Label39.Text = "."
        Me.Label39.Top = 5.239583!
        Me.Label39.Width = 0.125!
        '
        'Label40
        '
        Me.Label40.Height = 0.375!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 4.01!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 26pt; font-weight: bold; text-align: left"
        Me.Label40.Tag = ""
        Me.Label40.Text = "."
        Me.Label40.Top = 5.916667!
        Me.Label40.Width = 0.125!
        '
        'Line53
        '
        Me.Line53.Height = 6.083332!
        Me.Line53.Left = 3.864167!
        Me.Line53.LineWeight = 5.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 3.6875!
        Me.Line53.Width = 0.0!
        Me.Line53.X1 = 3.864167!
        Me.Line53.X2 = 3.864167!
        Me.Line53.Y1 = 3.6875!
        Me.Line53.Y2 = 9.770832!
        '
        'Label263
        '
        Me.Label263.Height = 0.6666667!
        Me.Label263.HyperLink = Nothing
        Me.Label263.Left = 4.01!
        Me.Label263.Name = "Label263"
        Me.Label263.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label263.Tag = ""
        Me.Label263.Text = "YOU MUST TELL US BEFORE YOU CHANGE CHILD CARE PROVIDERS EXCEPT IN AN EMERGENCY OR" &
    " WE MAY NOT BE ABLE TO APPROVE AND PAY THE NEW PROVIDER."
        Me.Label263.Top = 3.6875!
        Me.Label263.Width = 3.760417!
        '
        'Label46
        '
        Me.Label46.Height = 0.1458333!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.05166667!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label46.Tag = ""
        Me.Label46.Text = "ST1-12 (Rev. 06/10)"
        Me.Label46.Top = 9.833332!
        Me.Label46.Width = 0.9166667!
        '
        'Line44
        '
        Me.Line44.Height = 0.0001678467!
        Me.Line44.Left = 0.01!
        Me.Line44.LineWeight = 0.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Tag = ""
        Me.Line44.Top = 9.770832!
        Me.Line44.Width = 8.0!
        Me.Line44.X1 = 0.01!
        Me.Line44.X2 = 8.01!
        Me.Line44.Y1 = 9.770832!
        Me.Line44.Y2 = 9.771!
        '
        'Line45
        '
        Me.Line45.Height = 0.002500534!
        Me.Line45.Left = 0.01!
        Me.Line45.LineWeight = 0.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 9.809999!
        Me.Line45.Width = 8.0!
        Me.Line45.X1 = 0.01!
        Me.Line45.X2 = 8.01!
        Me.Line45.Y1 = 9.8125!
        Me.Line45.Y2 = 9.809999!
        '
        'Label261
        '
        Me.Label261.Height = 0.375!
        Me.Label261.HyperLink = Nothing
        Me.Label261.Left = 3.968333!
        Me.Label261.Name = "Label261"
        Me.Label261.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label261.Tag = ""
        Me.Label261.Text = "Questions?  Call staff at above agency.  You may also call if you think this noti" &
    "ce is wrong."
        Me.Label261.Top = 2.791667!
        Me.Label261.Width = 3.833333!
        '
        'Label262
        '
        Me.Label262.Height = 0.375!
        Me.Label262.HyperLink = Nothing
        Me.Label262.Left = 3.968333!
        Me.Label262.Name = "Label262"
        Me.Label262.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label262.Tag = ""
        Me.Label262.Text = "State Hearing: If you think this action is wrong, you can ask for a hearing.   Th" &
    "e back of this page tells how."
        Me.Label262.Top = 3.208333!
        Me.Label262.Width = 3.833333!
        '
        'Label264
        '
        Me.Label264.Height = 0.1666667!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 0.01!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label264.Tag = ""
        Me.Label264.Text = "(ADDRESSEE)"
        Me.Label264.Top = 2.5!
        Me.Label264.Width = 1.083333!
        '
        'Line265
        '
        Me.Line265.Height = 0.208333!
        Me.Line265.Left = 0.05166667!
        Me.Line265.LineWeight = 0.0!
        Me.Line265.Name = "Line265"
        Me.Line265.Tag = ""
        Me.Line265.Top = 2.791667!
        Me.Line265.Width = 0.0!
        Me.Line265.X1 = 0.05166667!
        Me.Line265.X2 = 0.05166667!
        Me.Line265.Y1 = 2.791667!
        Me.Line265.Y2 = 3.0!
        '
        'Line266
        '
        Me.Line266.Height = 0.0!
        Me.Line266.Left = 0.05166667!
        Me.Line266.LineWeight = 0.0!
        Me.Line266.Name = "Line266"
        Me.Line266.Tag = ""
        Me.Line266.Top = 2.791667!
        Me.Line266.Width = 0.2916666!
        Me.Line266.X1 = 0.05166667!
        Me.Line266.X2 = 0.3433333!
        Me.Line266.Y1 = 2.791667!
        Me.Line266.Y2 = 2.791667!
        '
        'Line267
        '
        Me.Line267.Height = 0.208333!
        Me.Line267.Left = 0.05166667!
        Me.Line267.LineWeight = 0.0!
        Me.Line267.Name = "Line267"
        Me.Line267.Tag = ""
        Me.Line267.Top = 3.25!
        Me.Line267.Width = 0.0!
        Me.Line267.X1 = 0.05166667!
        Me.Line267.X2 = 0.05166667!
        Me.Line267.Y1 = 3.25!
        Me.Line267.Y2 = 3.458333!
        '
        'Line268
        '
        Me.Line268.Height = 0.0!
        Me.Line268.Left = 0.05166667!
        Me.Line268.LineWeight = 0.0!
        Me.Line268.Name = "Line268"
        Me.Line268.Tag = ""
        Me.Line268.Top = 3.458333!
        Me.Line268.Width = 0.2916666!
        Me.Line268.X1 = 0.05166667!
        Me.Line268.X2 = 0.3433333!
        Me.Line268.Y1 = 3.458333!
        Me.Line268.Y2 = 3.458333!
        '
        'Line269
        '
        Me.Line269.Height = 0.208333!
        Me.Line269.Left = 3.051667!
        Me.Line269.LineWeight = 0.0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 3.25!
        Me.Line269.Width = 0.0!
        Me.Line269.X1 = 3.051667!
        Me.Line269.X2 = 3.051667!
        Me.Line269.Y1 = 3.25!
        Me.Line269.Y2 = 3.458333!
        '
        'Line270
        '
        Me.Line270.Height = 0.0!
        Me.Line270.Left = 2.76!
        Me.Line270.LineWeight = 0.0!
        Me.Line270.Name = "Line270"
        Me.Line270.Tag = ""
        Me.Line270.Top = 3.458333!
        Me.Line270.Width = 0.291667!
        Me.Line270.X1 = 2.76!
        Me.Line270.X2 = 3.051667!
        Me.Line270.Y1 = 3.458333!
        Me.Line270.Y2 = 3.458333!
        '
        'Line271
        '
        Me.Line271.Height = 0.208333!
        Me.Line271.Left = 3.051667!
        Me.Line271.LineWeight = 0.0!
        Me.Line271.Name = "Line271"
        Me.Line271.Tag = ""
        Me.Line271.Top = 2.791667!
        Me.Line271.Width = 0.0!
        Me.Line271.X1 = 3.051667!
        Me.Line271.X2 = 3.051667!
        Me.Line271.Y1 = 2.791667!
        Me.Line271.Y2 = 3.0!
        '
        'Line272
        '
        Me.Line272.Height = 0.0!
        Me.Line272.Left = 2.76!
        Me.Line272.LineWeight = 0.0!
        Me.Line272.Name = "Line272"
        Me.Line272.Tag = ""
        Me.Line272.Top = 2.791667!
        Me.Line272.Width = 0.291667!
        Me.Line272.X1 = 2.76!
        Me.Line272.X2 = 3.051667!
        Me.Line272.Y1 = 2.791667!
        Me.Line272.Y2 = 2.791667!
        '
        'Text281
        '
        Me.Text281.CanGrow = False
        Me.Text281.DataField = "FamilyName"
        Me.Text281.Height = 0.1666667!
        Me.Text281.Left = 0.1766667!
        Me.Text281.Name = "Text281"
        Me.Text281.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text281.Tag = ""
        Me.Text281.Text = "FamilyName"
        Me.Text281.Top = 2.833333!
        Me.Text281.Width = 2.833333!
        '
        'Text282
        '
        Me.Text282.CanGrow = False
        Me.Text282.DataField = "StreetAddress"
        Me.Text282.Height = 0.1666667!
        Me.Text282.Left = 0.1766667!
        Me.Text282.Name = "Text282"
        Me.Text282.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text282.Tag = ""
        Me.Text282.Text = "StreetAddress"
        Me.Text282.Top = 3.041667!
        Me.Text282.Width = 2.833333!
        '
        'Text283
        '
        Me.Text283.CanGrow = False
        Me.Text283.DataField = "CityStateZipCode"
        Me.Text283.Height = 0.1666667!
        Me.Text283.Left = 0.1766667!
        Me.Text283.Name = "Text283"
        Me.Text283.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.Text283.Tag = ""
        Me.Text283.Text = "=([CityState]) & "" "" & (FormatField([ZipCode],""ZipCode""))"
        Me.Text283.Top = 3.25!
        Me.Text283.Width = 2.833333!
        '
        'txtNOAText2
        '
        Me.txtNOAText2.CanGrow = False
        Me.txtNOAText2.DataField = "NOAText2"
        Me.txtNOAText2.Height = 0.5729167!
        Me.txtNOAText2.Left = 0.05166667!
        Me.txtNOAText2.Name = "txtNOAText2"
        Me.txtNOAText2.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtNOAText2.Tag = ""
        Me.txtNOAText2.Text = "=UCase([NOAText2])"
        Me.txtNOAText2.Top = 9.145832!
        Me.txtNOAText2.Width = 3.708333!
        '
        'txtNOAText3
        '
        Me.txtNOAText3.CanGrow = False
        Me.txtNOAText3.DataField = "NOAText3"
        Me.txtNOAText3.Height = 0.335!
        Me.txtNOAText3.Left = 1.177!
        Me.txtNOAText3.Name = "txtNOAText3"
        Me.txtNOAText3.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtNOAText3.Tag = ""
        Me.txtNOAText3.Text = "=UCase([NOAText3])"
        Me.txtNOAText3.Top = 9.833332!
        Me.txtNOAText3.Width = 6.416!
        '
        'Label294
        '
        Me.Label294.Height = 0.6666667!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 4.01!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label294.Tag = ""
        Me.Label294.Text = "If you have selected a provider that is required to register with Trustline, this " &
    "provider is not eligible for payment until they are registered with Trustline."
        Me.Label294.Top = 4.4375!
        Me.Label294.Width = 3.760417!
        '
        'Label296
        '
        Me.Label296.Height = 0.5416667!
        Me.Label296.HyperLink = Nothing
        Me.Label296.Left = 4.176666!
        Me.Label296.Name = "Label296"
        Me.Label296.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label296.Tag = ""
        Me.Label296.Text = "If you choose child care in your home (in-home care), you are the employer and ar" &
    "e responsible for social security tax, state insurance, and unemployment taxes."
        Me.Label296.Top = 5.5!
        Me.Label296.Width = 3.708333!
        '
        'Label297
        '
        Me.Label297.Height = 0.5416667!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 4.176666!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label297.Tag = ""
        Me.Label297.Text = "If you do not choose in-home child care, the provider is responsible for reporting" &
    " income and payment of any federal or state income taxes."
        Me.Label297.Top = 6.166667!
        Me.Label297.Width = 3.708333!
        '
        'Label298
        '
        Me.Label298.Height = 0.7083333!
        Me.Label298.HyperLink = Nothing
        Me.Label298.Left = 4.176666!
        Me.Label298.Name = "Label298"
        Me.Label298.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label298.Tag = ""
        Me.Label298.Text = resources.GetString("Label298.Text")
        Me.Label298.Top = 6.833333!
        Me.Label298.Width = 3.708333!
        '
        'Label299
        '
        Me.Label299.Height = 0.5416667!
        Me.Label299.HyperLink = Nothing
        Me.Label299.Left = 4.176666!
        Me.Label299.Name = "Label299"
        Me.Label299.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label299.Tag = ""
        Me.Label299.Text = "If this box is checked, you will not get another notice telling you when your paym" &
    "ents end because your approved activity/program is less than 30 days."
        Me.Label299.Top = 7.75!
        Me.Label299.Width = 3.708333!
        '
        'Label300
        '
        Me.Label300.Height = 0.5!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 4.01!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = resources.GetString("Label300.Text")
        Me.Label300.Top = 8.5!
        Me.Label300.Width = 3.760417!
        '
        'Label295
        '
        Me.Label295.Height = 0.1875!
        Me.Label295.HyperLink = Nothing
        Me.Label295.Left = 4.01!
        Me.Label295.Name = "Label295"
        Me.Label295.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label295.Tag = ""
        Me.Label295.Text = "REMINDERS"
        Me.Label295.Top = 5.1875!
        Me.Label295.Width = 0.875!
        '
        'Label301
        '
        Me.Label301.Height = 0.375!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 4.01!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-size: 26pt; font-weight: bold; text-align: left"
        Me.Label301.Tag = ""
        Me.Label301.Text = "."
        Me.Label301.Top = 6.583333!
        Me.Label301.Width = 0.125!
        '
        'Label303
        '
        Me.Label303.Height = 0.1666667!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 0.01!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label303.Tag = ""
        Me.Label303.Text = "The County has approved your need for child care services:"
        Me.Label303.Top = 3.541667!
        Me.Label303.Width = 3.6875!
        '
        'Label315
        '
        Me.Label315.Height = 0.5416667!
        Me.Label315.HyperLink = Nothing
        Me.Label315.Left = 0.1975!
        Me.Label315.Name = "Label315"
        Me.Label315.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label315.Tag = ""
        Me.Label315.Text = resources.GetString("Label315.Text")
        Me.Label315.Top = 4.302083!
        Me.Label315.Width = 3.5625!
        '
        'Label316
        '
        Me.Label316.Height = 0.3333333!
        Me.Label316.HyperLink = Nothing
        Me.Label316.Left = 0.1975!
        Me.Label316.Name = "Label316"
        Me.Label316.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label316.Tag = ""
        Me.Label316.Text = "The rate is what your child care provider charges or the most we can pay based on " &
    "your area's child care costs, whichever is less."
        Me.Label316.Top = 6.416667!
        Me.Label316.Width = 3.5625!
        '
        'Label318
        '
        Me.Label318.Height = 0.6041667!
        Me.Label318.HyperLink = Nothing
        Me.Label318.Left = 0.1975!
        Me.Label318.Name = "Label318"
        Me.Label318.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label318.Tag = ""
        Me.Label318.Text = resources.GetString("Label318.Text")
        Me.Label318.Top = 7.0625!
        Me.Label318.Width = 3.5625!
        '
        'Label319
        '
        Me.Label319.Height = 0.8854167!
        Me.Label319.HyperLink = Nothing
        Me.Label319.Left = 0.1975!
        Me.Label319.Name = "Label319"
        Me.Label319.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label319.Tag = ""
        Me.Label319.Text = resources.GetString("Label319.Text")
        Me.Label319.Top = 7.604167!
        Me.Label319.Width = 3.5625!
        '
        'Label320
        '
        Me.Label320.Height = 0.7395833!
        Me.Label320.HyperLink = Nothing
        Me.Label320.Left = 0.1975!
        Me.Label320.Name = "Label320"
        Me.Label320.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label320.Tag = ""
        Me.Label320.Text = resources.GetString("Label320.Text")
        Me.Label320.Top = 8.40625!
        Me.Label320.Width = 3.5625!
        '
        'Label330
        '
        Me.Label330.Height = 0.125!
        Me.Label330.HyperLink = Nothing
        Me.Label330.Left = 0.1766667!
        Me.Label330.Name = "Label330"
        Me.Label330.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label330.Tag = ""
        Me.Label330.Text = "Child Name:"
        Me.Label330.Top = 4.875!
        Me.Label330.Width = 0.625!
        '
        'Label334
        '
        Me.Label334.Height = 0.125!
        Me.Label334.HyperLink = Nothing
        Me.Label334.Left = 1.635!
        Me.Label334.Name = "Label334"
        Me.Label334.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label334.Tag = ""
        Me.Label334.Text = "Provider Name:"
        Me.Label334.Top = 4.875!
        Me.Label334.Width = 0.7083333!
        '
        'Label335
        '
        Me.Label335.Height = 0.125!
        Me.Label335.HyperLink = Nothing
        Me.Label335.Left = 1.635!
        Me.Label335.Name = "Label335"
        Me.Label335.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label335.Tag = ""
        Me.Label335.Text = "Rate:"
        Me.Label335.Top = 5.125!
        Me.Label335.Width = 0.28125!
        '
        'Label345
        '
        Me.Label345.Height = 0.125!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 0.1766667!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label345.Tag = ""
        Me.Label345.Text = "Child Care Hours:"
        Me.Label345.Top = 5.125!
        Me.Label345.Width = 0.8124999!
        '
        'txtChildName1
        '
        Me.txtChildName1.CanGrow = False
        Me.txtChildName1.DataField = "ChildName1"
        Me.txtChildName1.Height = 0.125!
        Me.txtChildName1.Left = 0.1766667!
        Me.txtChildName1.Name = "txtChildName1"
        Me.txtChildName1.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.txtChildName1.Tag = ""
        Me.txtChildName1.Text = "ChildName1"
        Me.txtChildName1.Top = 5.0!
        Me.txtChildName1.Width = 1.416667!
        '
        'txtProviderName1
        '
        Me.txtProviderName1.CanGrow = False
        Me.txtProviderName1.DataField = "ProviderName1"
        Me.txtProviderName1.Height = 0.125!
        Me.txtProviderName1.Left = 1.635!
        Me.txtProviderName1.Name = "txtProviderName1"
        Me.txtProviderName1.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.txtProviderName1.Tag = ""
        Me.txtProviderName1.Text = "ProviderName1"
        Me.txtProviderName1.Top = 5.0!
        Me.txtProviderName1.Width = 1.416667!
        '
        'Label336
        '
        Me.Label336.Height = 0.1354167!
        Me.Label336.HyperLink = Nothing
        Me.Label336.Left = 3.114167!
        Me.Label336.Name = "Label336"
        Me.Label336.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label336.Tag = ""
        Me.Label336.Text = "Payment Limit:"
        Me.Label336.Top = 4.875!
        Me.Label336.Width = 0.6875!
        '
        'Label321
        '
        Me.Label321.Height = 0.1458333!
        Me.Label321.HyperLink = Nothing
        Me.Label321.Left = 3.114167!
        Me.Label321.Name = "Label321"
        Me.Label321.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label321.Tag = ""
        Me.Label321.Text = "$"
        Me.Label321.Top = 5.0!
        Me.Label321.Width = 0.1041667!
        '
        'txtChildCareHours1
        '
        Me.txtChildCareHours1.CanGrow = False
        Me.txtChildCareHours1.DataField = "ChildCareHours1"
        Me.txtChildCareHours1.Height = 0.125!
        Me.txtChildCareHours1.Left = 0.1766667!
        Me.txtChildCareHours1.Name = "txtChildCareHours1"
        Me.txtChildCareHours1.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.txtChildCareHours1.Tag = ""
        Me.txtChildCareHours1.Text = "ChildCareHours1"
        Me.txtChildCareHours1.Top = 5.25!
        Me.txtChildCareHours1.Width = 1.416667!
        '
        'txtRate1
        '
        Me.txtRate1.CanGrow = False
        Me.txtRate1.DataField = "Rate1"
        Me.txtRate1.Height = 0.125!
        Me.txtRate1.Left = 1.635!
        Me.txtRate1.Name = "txtRate1"
        Me.txtRate1.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.txtRate1.Tag = ""
        Me.txtRate1.Text = "Rate1"
        Me.txtRate1.Top = 5.25!
        Me.txtRate1.Width = 1.416667!
        '
        'Label324
        '
        Me.Label324.Height = 0.125!
        Me.Label324.HyperLink = Nothing
        Me.Label324.Left = 0.1766667!
        Me.Label324.Name = "Label324"
        Me.Label324.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label324.Tag = ""
        Me.Label324.Text = "Child Name:"
        Me.Label324.Top = 5.375!
        Me.Label324.Width = 0.625!
        '
        'Label325
        '
        Me.Label325.Height = 0.125!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 1.635!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label325.Tag = ""
        Me.Label325.Text = "Provider Name:"
        Me.Label325.Top = 5.375!
        Me.Label325.Width = 0.7083333!
        '
        'Label326
        '
        Me.Label326.Height = 0.125!
        Me.Label326.HyperLink = Nothing
        Me.Label326.Left = 1.635!
        Me.Label326.Name = "Label326"
        Me.Label326.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label326.Tag = ""
        Me.Label326.Text = "Rate:"
        Me.Label326.Top = 5.625!
        Me.Label326.Width = 0.28125!
        '
        'Label327
        '
        Me.Label327.Height = 0.125!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 0.1766667!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label327.Tag = ""
        Me.Label327.Text = "Child Care Hours:"
        Me.Label327.Top = 5.625!
        Me.Label327.Width = 0.8124999!
        '
        'txtChildName2
        '
        Me.txtChildName2.CanGrow = False
        Me.txtChildName2.DataField = "ChildName2"
        Me.txtChildName2.Height = 0.125!
        Me.txtChildName2.Left = 0.1766667!
        Me.txtChildName2.Name = "txtChildName2"
        Me.txtChildName2.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.txtChildName2.Tag = ""
        Me.txtChildName2.Text = "ChildName2"
        Me.txtChildName2.Top = 5.5!
        Me.txtChildName2.Width = 1.415972!
        '
        'txtProviderName2
        '
        Me.txtProviderName2.CanGrow = False
        Me.txtProviderName2.DataField = "ProviderName2"
        Me.txtProviderName2.Height = 0.125!
        Me.txtProviderName2.Left = 1.635!
        Me.txtProviderName2.Name = "txtProviderName2"
        Me.txtProviderName2.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.txtProviderName2.Tag = ""
        Me.txtProviderName2.Text = "ProviderName2"
        Me.txtProviderName2.Top = 5.5!
        Me.txtProviderName2.Width = 1.415972!
        '
        'Label331
        '
        Me.Label331.Height = 0.1354167!
        Me.Label331.HyperLink = Nothing
        Me.Label331.Left = 3.114167!
        Me.Label331.Name = "Label331"
        Me.Label331.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label331.Tag = ""
        Me.Label331.Text = "Payment Limit:"
        Me.Label331.Top = 5.375!
        Me.Label331.Width = 0.6875!
        '
        'Label332
        '
        Me.Label332.Height = 0.1458333!
        Me.Label332.HyperLink = Nothing
        Me.Label332.Left = 3.114167!
        Me.Label332.Name = "Label332"
        Me.Label332.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label332.Tag = ""
        Me.Label332.Text = "$"
        Me.Label332.Top = 5.5!
        Me.Label332.Width = 0.1041667!
        '
        'txtChildCareHours2
        '
        Me.txtChildCareHours2.CanGrow = False
        Me.txtChildCareHours2.DataField = "ChildCareHours2"
        Me.txtChildCareHours2.Height = 0.125!
        Me.txtChildCareHours2.Left = 0.1766667!
        Me.txtChildCareHours2.Name = "txtChildCareHours2"
        Me.txtChildCareHours2.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.txtChildCareHours2.Tag = ""
        Me.txtChildCareHours2.Text = "ChildCareHours2"
        Me.txtChildCareHours2.Top = 5.75!
        Me.txtChildCareHours2.Width = 1.415972!
        '
        'txtRate2
        '
        Me.txtRate2.CanGrow = False
        Me.txtRate2.DataField = "Rate2"
        Me.txtRate2.Height = 0.125!
        Me.txtRate2.Left = 1.635!
        Me.txtRate2.Name = "txtRate2"
        Me.txtRate2.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.txtRate2.Tag = ""
        Me.txtRate2.Text = "Rate2"
        Me.txtRate2.Top = 5.75!
        Me.txtRate2.Width = 1.415972!
        '
        'Label337
        '
        Me.Label337.Height = 0.125!
        Me.Label337.HyperLink = Nothing
        Me.Label337.Left = 0.1766667!
        Me.Label337.Name = "Label337"
        Me.Label337.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label337.Tag = ""
        Me.Label337.Text = "Child Name:"
        Me.Label337.Top = 5.875!
        Me.Label337.Width = 0.625!
        '
        'Label338
        '
        Me.Label338.Height = 0.125!
        Me.Label338.HyperLink = Nothing
        Me.Label338.Left = 1.635!
        Me.Label338.Name = "Label338"
        Me.Label338.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label338.Tag = ""
        Me.Label338.Text = "Provider Name:"
        Me.Label338.Top = 5.875!
        Me.Label338.Width = 0.7083333!
        '
        'Label339
        '
        Me.Label339.Height = 0.125!
        Me.Label339.HyperLink = Nothing
        Me.Label339.Left = 1.635!
        Me.Label339.Name = "Label339"
        Me.Label339.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label339.Tag = ""
        Me.Label339.Text = "Rate:"
        Me.Label339.Top = 6.125!
        Me.Label339.Width = 0.28125!
        '
        'Label340
        '
        Me.Label340.Height = 0.125!
        Me.Label340.HyperLink = Nothing
        Me.Label340.Left = 0.1766667!
        Me.Label340.Name = "Label340"
        Me.Label340.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label340.Tag = ""
        Me.Label340.Text = "Child Care Hours:"
        Me.Label340.Top = 6.125!
        Me.Label340.Width = 0.8124999!
        '
        'txtChildName3
        '
        Me.txtChildName3.CanGrow = False
        Me.txtChildName3.DataField = "ChildName3"
        Me.txtChildName3.Height = 0.125!
        Me.txtChildName3.Left = 0.1766667!
        Me.txtChildName3.Name = "txtChildName3"
        Me.txtChildName3.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.txtChildName3.Tag = ""
        Me.txtChildName3.Text = "ChildName3"
        Me.txtChildName3.Top = 6.0!
        Me.txtChildName3.Width = 1.415972!
        '
        'txtProviderName3
        '
        Me.txtProviderName3.CanGrow = False
        Me.txtProviderName3.DataField = "ProviderName3"
        Me.txtProviderName3.Height = 0.125!
        Me.txtProviderName3.Left = 1.635!
        Me.txtProviderName3.Name = "txtProviderName3"
        Me.txtProviderName3.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left"
        Me.txtProviderName3.Tag = ""
        Me.txtProviderName3.Text = "ProviderName3"
        Me.txtProviderName3.Top = 6.0!
        Me.txtProviderName3.Width = 1.415972!
        '
        'Label343
        '
        Me.Label343.Height = 0.1354167!
        Me.Label343.HyperLink = Nothing
        Me.Label343.Left = 3.114167!
    End Sub

End Class
