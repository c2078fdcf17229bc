Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_Default_ST111))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        '
        'Label127
        '
        Me.Label127.Height = 0.1420007!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 5.506834!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label127.Tag = ""
        Me.Label127.Text = "Date"
        Me.Label127.Top = 6.758!
        Me.Label127.Width = 1.0!
        '
        'Label128
        '
        Me.Label128.Height = 0.1420007!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 5.485833!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label128.Tag = ""
        Me.Label128.Text = "Phone Number"
        Me.Label128.Top = 7.008!
        Me.Label128.Width = 1.0!
        '
        'Label131
        '
        Me.Label131.Height = 0.4000006!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 0.2758336!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label131.Tag = ""
        Me.Label131.Text = resources.GetString("Label131.Text")
        Me.Label131.Top = 7.417!
        Me.Label131.Width = 7.499333!
        '
        'Label132
        '
        Me.Label132.Height = 0.1500006!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 0.2895007!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label132.Tag = ""
        Me.Label132.Text = "Name"
        Me.Label132.Top = 8.0!
        Me.Label132.Width = 1.0!
        '
        'Line134
        '
        Me.Line134.Height = 0.5!
        Me.Line134.Left = 4.677833!
        Me.Line134.LineWeight = CType(0!, Single)
        Me.Line134.Name = "Line134"
        Me.Line134.Tag = ""
        Me.Line134.Top = 8.0!
        Me.Line134.Width = 0!
        Me.Line134.X1 = 4.677833!
        Me.Line134.X2 = 4.677833!
        Me.Line134.Y1 = 8.0!
        Me.Line134.Y2 = 8.5!
        '
        'Line136
        '
        Me.Line136.Height = 0!
        Me.Line136.Left = 0.2478336!
        Me.Line136.LineWeight = CType(0!, Single)
        Me.Line136.Name = "Line136"
        Me.Line136.Tag = ""
        Me.Line136.Top = 8.5!
        Me.Line136.Width = 7.636333!
        Me.Line136.X1 = 0.2478336!
        Me.Line136.X2 = 7.884167!
        Me.Line136.Y1 = 8.5!
        Me.Line136.Y2 = 8.5!
        '
        'Label137
        '
        Me.Label137.Height = 0.1500006!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 4.694834!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label137.Tag = ""
        Me.Label137.Text = "Phone Number"
        Me.Label137.Top = 8.0!
        Me.Label137.Width = 1.0!
        '
        'Label138
        '
        Me.Label138.Height = 0.1500006!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 0.2895007!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label138.Tag = ""
        Me.Label138.Text = "Street Address"
        Me.Label138.Top = 8.25!
        Me.Label138.Width = 1.0!
        '
        'Label139
        '
        Me.Label139.Height = 0.1500006!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 2.877833!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label139.Tag = ""
        Me.Label139.Text = "City"
        Me.Label139.Top = 8.25!
        Me.Label139.Width = 1.0!
        '
        'Label140
        '
        Me.Label140.Height = 0.1500006!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 4.694834!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label140.Tag = ""
        Me.Label140.Text = "State"
        Me.Label140.Top = 8.25!
        Me.Label140.Width = 0.3333335!
        '
        'Label141
        '
        Me.Label141.Height = 0.1500006!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 5.859834!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label141.Tag = ""
        Me.Label141.Text = "Zip Code"
        Me.Label141.Top = 8.25!
        Me.Label141.Width = 0.5080004!
        '
        'txtHearingAddress1
        '
        Me.txtHearingAddress1.DataField = "HearingAddress1"
        Me.txtHearingAddress1.Height = 0.1666667!
        Me.txtHearingAddress1.Left = 0.4018336!
        Me.txtHearingAddress1.Name = "txtHearingAddress1"
        Me.txtHearingAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtHearingAddress1.Tag = ""
        Me.txtHearingAddress1.Text = "HearingAddress1"
        Me.txtHearingAddress1.Top = 1.0!
        Me.txtHearingAddress1.Width = 6.493!
        '
        'txtHearingAddress2
        '
        Me.txtHearingAddress2.DataField = "HearingAddress2"
        Me.txtHearingAddress2.Height = 0.1666667!
        Me.txtHearingAddress2.Left = 0.4018336!
        Me.txtHearingAddress2.Name = "txtHearingAddress2"
        Me.txtHearingAddress2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtHearingAddress2.Tag = ""
        Me.txtHearingAddress2.Text = "HearingAddress2"
        Me.txtHearingAddress2.Top = 1.166667!
        Me.txtHearingAddress2.Width = 6.493!
        '
        'txtHearingCityStateZipCode
        '
        Me.txtHearingCityStateZipCode.DataField = "HearingAgencyCityStateZip"
        Me.txtHearingCityStateZipCode.Height = 0.1666667!
        Me.txtHearingCityStateZipCode.Left = 0.4018336!
        Me.txtHearingCityStateZipCode.Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtHearingCityStateZipCode.Tag = ""
        Me.txtHearingCityStateZipCode.Text = Nothing
        Me.txtHearingCityStateZipCode.Top = 1.333333!
        Me.txtHearingCityStateZipCode.Width = 6.504001!
        '
        'txtLocalLegalAidAddress1
        '
        Me.txtLocalLegalAidAddress1.DataField = "LocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Height = 0.1666667!
        Me.txtLocalLegalAidAddress1.Left = 0.2758336!
        Me.txtLocalLegalAidAddress1.Name = "txtLocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtLocalLegalAidAddress1.Tag = ""
        Me.txtLocalLegalAidAddress1.Text = "LocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Top = 2.523!
        Me.txtLocalLegalAidAddress1.Width = 6.604001!
        '
        'txtLocalLegalAidAddress
        '
        Me.txtLocalLegalAidAddress.DataField = "LocalLegalAidAddress2"
        Me.txtLocalLegalAidAddress.Height = 0.1666667!
        Me.txtLocalLegalAidAddress.Left = 0.2758336!
        Me.txtLocalLegalAidAddress.Name = "txtLocalLegalAidAddress"
        Me.txtLocalLegalAidAddress.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtLocalLegalAidAddress.Tag = ""
        Me.txtLocalLegalAidAddress.Text = "LocalLegalAidAddress2"
        Me.txtLocalLegalAidAddress.Top = 2.689666!
        Me.txtLocalLegalAidAddress.Width = 6.604001!
        '
        'txtLocalLegalAidCityStateZipCode
        '
        Me.txtLocalLegalAidCityStateZipCode.DataField = "LocalAgencyCityStateZip"
        Me.txtLocalLegalAidCityStateZipCode.Height = 0.1666667!
        Me.txtLocalLegalAidCityStateZipCode.Left = 0.2758336!
        Me.txtLocalLegalAidCityStateZipCode.Name = "txtLocalLegalAidCityStateZipCode"
        Me.txtLocalLegalAidCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtLocalLegalAidCityStateZipCode.Tag = ""
        Me.txtLocalLegalAidCityStateZipCode.Text = Nothing
        Me.txtLocalLegalAidCityStateZipCode.Top = 2.856334!
        Me.txtLocalLegalAidCityStateZipCode.Width = 6.604001!
        '
        'CheckBox13
        '
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 0.1518336!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = "CheckBox9"
        Me.CheckBox13.Top = 4.270834!
        Me.CheckBox13.Width = 0.1806!
        '
        'CheckBox14
        '
        Me.CheckBox14.Height = 0.1667!
        Me.CheckBox14.Left = 0.9851339!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = "CheckBox10"
        Me.CheckBox14.Top = 4.270834!
        Me.CheckBox14.Width = 0.1806!
        '
        'CheckBox15
        '
        Me.CheckBox15.Height = 0.1667!
        Me.CheckBox15.Left = 2.068534!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = "CheckBox11"
        Me.CheckBox15.Top = 4.270834!
        Me.CheckBox15.Width = 0.1806!
        '
        'CheckBox20
        '
        Me.CheckBox20.Height = 0.1667!
        Me.CheckBox20.Left = 3.044833!
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Style = ""
        Me.CheckBox20.Text = "CheckBox12"
        Me.CheckBox20.Top = 4.25!
        Me.CheckBox20.Width = 0.1806!
        '
        'CheckBox21
        '
        Me.CheckBox21.Height = 0.1667!
        Me.CheckBox21.Left = 0.1518336!
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Style = ""
        Me.CheckBox21.Text = "CheckBox13"
        Me.CheckBox21.Top = 5.346!
        Me.CheckBox21.Width = 0.1806!
        '
        'CheckBox22
        '
        Me.CheckBox22.Height = 0.1667!
        Me.CheckBox22.Left = 0.1518336!
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Style = ""
        Me.CheckBox22.Text = "CheckBox14"
        Me.CheckBox22.Top = 5.596!
        Me.CheckBox22.Width = 0.1806!
        '
        'CheckBox23
        '
        Me.CheckBox23.Height = 0.1667!
        Me.CheckBox23.Left = 0.1091666!
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Style = ""
        Me.CheckBox23.Text = "CheckBox15"
        Me.CheckBox23.Top = 7.437834!
        Me.CheckBox23.Width = 0.1806!
        '
        'Label39
        '
        Me.Label39.Height = 0.1670003!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 2.39!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline"
        Me.Label39.Tag = ""
        Me.Label39.Text = "can be"
        Me.Label39.Top = 7.555!
        Me.Label39.Width = 0.49!
        '
        'Label40
        '
        Me.Label40.Height = 0.1980002!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.1908336!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label40.Tag = ""
        Me.Label40.Text = "You may get free legal help at your local legal aid or welfare rights office."
        Me.Label40.Top = 2.25!
        Me.Label40.Width = 6.420001!
        '
        'Label73
        '
        Me.Label73.Height = 0.1666667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.1518336!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label73.Tag = ""
        Me.Label73.Text = "*"
        Me.Label73.Top = 0.2920001!
        Me.Label73.Width = 0.1666665!
        '
        'Label74
        '
        Me.Label74.Height = 0.3333333!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 0.1518336!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label74.Tag = ""
        Me.Label74.Text = "*"
        Me.Label74.Top = 0.458667!
        Me.Label74.Width = 0.1666665!
        '
        'Label75
        '
        Me.Label75.Height = 0.1666667!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 0.1518336!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label75.Tag = ""
        Me.Label75.Text = "*"
        Me.Label75.Top = 0.792!
        Me.Label75.Width = 0.1666665!
        '
        'Label42
        '
        Me.Label42.Height = 0.1980001!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 2.144!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label42.Tag = ""
        Me.Label42.Text = "or for hearing or speech impaired who use TDD, 1-800-952-8349."
        Me.Label42.Top = 1.669!
        Me.Label42.Width = 5.219836!
        '
        'Line10
        '
        Me.Line10.Height = 0.5!
        Me.Line10.Left = 4.344834!
        Me.Line10.LineWeight = CType(0!, Single)
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 6.258!
        Me.Line10.Width = 0!
        Me.Line10.X1 = 4.344834!
        Me.Line10.X2 = 4.344834!
        Me.Line10.Y1 = 6.258!
        Me.Line10.Y2 = 6.758!
        '
        'Line107
        '
        Me.Line107.Height = 9.536743E-07!
        Me.Line107.Left = 0.2681666!
        Me.Line107.LineWeight = CType(0!, Single)
        Me.Line107.Name = "Line107"
        Me.Line107.Tag = ""
        Me.Line107.Top = 6.258!
        Me.Line107.Width = 7.507!
        Me.Line107.X1 = 0.2681666!
        Me.Line107.X2 = 7.775167!
        Me.Line107.Y1 = 6.258!
        Me.Line107.Y2 = 6.258001!
        '
        'Line111
        '
        Me.Line111.Height = 9.536743E-07!
        Me.Line111.Left = 0.2681666!
        Me.Line111.LineWeight = CType(0!, Single)
        Me.Line111.Name = "Line111"
        Me.Line111.Tag = ""
        Me.Line111.Top = 6.508!
        Me.Line111.Width = 7.507!
        Me.Line111.X1 = 0.2681666!
        Me.Line111.X2 = 7.775167!
        Me.Line111.Y1 = 6.508!
        Me.Line111.Y2 = 6.508001!
        '
        'Line113
        '
        Me.Line113.Height = 9.536743E-07!
        Me.Line113.Left = 0.2681666!
        Me.Line113.LineWeight = CType(0!, Single)
        Me.Line113.Name = "Line113"
        Me.Line113.Tag = ""
        Me.Line113.Top = 6.758!
        Me.Line113.Width = 7.507!
        Me.Line113.X1 = 0.2681666!
        Me.Line113.X2 = 7.775167!
        Me.Line113.Y1 = 6.758!
        Me.Line113.Y2 = 6.758001!
        '
        'Line114
        '
        Me.Line114.Height = 0!
        Me.Line114.Left = 0.2681666!
        Me.Line114.LineWeight = CType(0!, Single)
        Me.Line114.Name = "Line114"
        Me.Line114.Tag = ""
        Me.Line114.Top = 7.008!
        Me.Line114.Width = 7.507!
        Me.Line114.X1 = 0.2681666!
        Me.Line114.X2 = 7.775167!
        Me.Line114.Y1 = 7.008!
        Me.Line114.Y2 = 7.008!
        '
        'Line11
        '
        Me.Line11.Height = 0.25!
        Me.Line11.Left = 5.859834!
        Me.Line11.LineWeight = CType(0!, Single)
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 8.25!
        Me.Line11.Width = 0.0001659393!
        Me.Line11.X1 = 5.86!
        Me.Line11.X2 = 5.859834!
        Me.Line11.Y1 = 8.25!
        Me.Line11.Y2 = 8.5!
        '
        'Line12
        '
        Me.Line12.Height = 0.25!
        Me.Line12.Left = 2.867833!
        Me.Line12.LineWeight = CType(0!, Single)
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 8.25!
        Me.Line12.Width = 0!
        Me.Line12.X1 = 2.867833!
        Me.Line12.X2 = 2.867833!
        Me.Line12.Y1 = 8.25!
        Me.Line12.Y2 = 8.5!
        '
        'Line135
        '
        Me.Line135.Height = 0!
        Me.Line135.Left = 0.2478336!
        Me.Line135.LineWeight = CType(0!, Single)
        Me.Line135.Name = "Line135"
        Me.Line135.Tag = ""
        Me.Line135.Top = 8.25!
        Me.Line135.Width = 7.636333!
        Me.Line135.X1 = 0.2478336!
        Me.Line135.X2 = 7.884167!
        Me.Line135.Y1 = 8.25!
        Me.Line135.Y2 = 8.25!
        '
        'Line133
        '
        Me.Line133.Height = 0!
        Me.Line133.Left = 0.2478336!
        Me.Line133.LineWeight = CType(0!, Single)
        Me.Line133.Name = "Line133"
        Me.Line133.Tag = ""
        Me.Line133.Top = 8.0!
        Me.Line133.Width = 7.636333!
        Me.Line133.X1 = 0.2478336!
        Me.Line133.X2 = 7.884167!
        Me.Line133.Y1 = 8.0!
        Me.Line133.Y2 = 8.0!
        '
        'Page_3Header
        '
        Me.Page_3Header.Height = 0!
        Me.Page_3Header.Name = "Page_3Header"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label8, Me.Line16, Me.Line18, Me.Label1, Me.Label3, Me.Line1, Me.Label5, Me.TextBox10, Me.Label11, Me.Label13, Me.Label64, Me.Line4, Me.Label70, Me.Label71, Me.Line6, Me.Line14, Me.TextBox14, Me.TextBox15, Me.Label65, Me.TextBox16, Me.Line13})
        Me.GroupFooter1.Height = 9.673334!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label8
        '
        Me.Label8.Height = 0.235!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.06949991!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
    ": left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "State of California – Health and Human Services Agency                                                                      California Department of Social Services"
        Me.Label8.Top = 0!
        Me.Label8.Width = 7.903!
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 0.02749991!
        Me.Line16.LineWeight = CType(0!, Single)
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.2350001!
        Me.Line16.Width = 7.917!
        Me.Line16.X1 = 0.02749991!
        Me.Line16.X2 = 7.9445!
        Me.Line16.Y1 = 0.2350001!
        Me.Line16.Y2 = 0.2350001!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 0.02749991!
        Me.Line18.LineWeight = CType(0!, Single)
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 0.27!
        Me.Line18.Width = 7.917!
        Me.Line18.X1 = 0.02749991!
        Me.Line18.X2 = 7.9445!
        Me.Line18.Y1 = 0.27!
        Me.Line18.Y2 = 0.27!
        '
        'Label11
        '
        Me.Label11.Height = 1.415!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.1879999!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.Top = 1.411!
        Me.Label11.Width = 7.489!
        '
        'Label13
        '
        Me.Label13.Height = 0.188!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.135!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Arial; font-size: 12pt; font-weight: bold; text-align" &
    ": left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Additional Child Care Services:"
        Me.Label13.Top = 1.148!
        Me.Label13.Width = 3.302!
        '
        'Label64
        '
        Me.Label64.Height = 0.4000006!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 0.04800001!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label64.Tag = ""
        Me.Label64.Text = "To see if you may qualify for other child care programs, you can contact the loca" &
    "l Child Care Resource and Referral agency listed below:"
        Me.Label64.Top = 7.987!
        Me.Label64.Width = 7.499333!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0.01500001!
        Me.Line4.LineWeight = CType(0!, Single)
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 9.578001!
        Me.Line4.Width = 7.636332!
        Me.Line4.X1 = 0.01500001!
        Me.Line4.X2 = 7.651332!
        Me.Line4.Y1 = 9.578001!
        Me.Line4.Y2 = 9.578001!
        '
        'Label70
        '
        Me.Label70.Height = 0.1830001!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 5.632!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label70.Tag = ""
        Me.Label70.Text = "Telephone:"
        Me.Label70.Top = 8.57!
        Me.Label70.Width = 1.139!
        '
        'Label71
        '
        Me.Label71.Height = 0.158!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 0.1!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label71.Tag = ""
        Me.Label71.Text = "Address:"
        Me.Label71.Top = 9.053!
        Me.Label71.Width = 1.0!
        '
        'Line6
        '
        Me.Line6.Height = 0.4330006!
        Me.Line6.Left = 5.632!
        Me.Line6.LineWeight = CType(0!, Single)
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 8.57!
        Me.Line6.Width = 0!
        Me.Line6.X1 = 5.632!
        Me.Line6.X2 = 5.632!
        Me.Line6.Y1 = 8.57!
        Me.Line6.Y2 = 9.003!
        '
        'Line14
        '
        Me.Line14.Height = 0!
        Me.Line14.Left = 0.02000001!
        Me.Line14.LineWeight = CType(0!, Single)
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 8.57!
        Me.Line14.Width = 7.636332!
        Me.Line14.X1 = 0.02000001!
        Me.Line14.X2 = 7.656332!
        Me.Line14.Y1 = 8.57!
        Me.Line14.Y2 = 8.57!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "ReferralAgencyTelephone"
        Me.TextBox14.Height = 0.1920001!
        Me.TextBox14.Left = 5.672!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "ReferralAgencyPhone"
        Me.TextBox14.Top = 8.753!
        Me.TextBox14.Width = 1.745001!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "ReferralAgencyAddress"
        Me.TextBox15.Height = 0.226!
        Me.TextBox15.Left = 0.04800007!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "ReferralAgencyAddress"
        Me.TextBox15.Top = 9.277!
        Me.TextBox15.Width = 7.369!
        '
        'Label65
        '
        Me.Label65.Height = 0.158!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0.05800006!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label65.Tag = ""
        Me.Label65.Text = "Name:"
        Me.Label65.Top = 8.595!
        Me.Label65.Width = 1.0!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "ReferralAgencyName"
        Me.TextBox16.Height = 0.1936661!
        Me.TextBox16.Left = 0.072!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "ReferralAgencyName"
        Me.TextBox16.Top = 8.809!
        Me.TextBox16.Width = 5.36!
        '
        'Line13
        '
        Me.Line13.Height = 0!
        Me.Line13.Left = 7.450581E-09!
        Me.Line13.LineWeight = CType(0!, Single)
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 9.003!
        Me.Line13.Width = 7.636333!
        Me.Line13.X1 = 7.450581E-09!
        Me.Line13.X2 = 7.636333!
        Me.Line13.Y1 = 9.003!
        Me.Line13.Y2 = 9.003!
        '
        'FamilyNOAReport_DALLAFEN_Default_ST111
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReport2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_ST111]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.181!
        Me.PageSettings.Margins.Right = 0.181!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.986!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupReportHeader1)
        Me.Sections.Add(Me.Page_3Header)
        Me.Sections.Add(Me.Header1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.Footer1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.Footer2)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic" &
            "", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label290, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParentCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label277, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label318, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label244, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label271, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label275, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label291, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label328, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label332, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label321, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label315, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text295, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text236, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParentAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label302, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label303, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label327, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text335, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfoPageCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfoPageNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFront, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBack_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblback_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPageNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
