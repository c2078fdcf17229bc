Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST113))
        Me.Label13.Height = 0.125!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.5000001!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "(REPLACES NA BACK 8 AND EP 5) REQUIRED FORM - NO SUBSTITUTE PERMITTED"
        Me.Label13.Top = 10.04167!
        Me.Label13.Width = 4.25!
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 1.1667!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 3.05!
        Me.CheckBox1.Width = 0.1806!
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 2.0!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 3.05!
        Me.CheckBox2.Width = 0.1806!
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 3.0833!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 3.05!
        Me.CheckBox3.Width = 0.1806!
        Me.CheckBox4.Height = 0.1667!
        Me.CheckBox4.Left = 4.250001!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 4.3125!
        Me.CheckBox4.Width = 0.1806!
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 5.083301!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        Me.CheckBox5.Top = 4.3125!
        Me.CheckBox5.Width = 0.1806!
        Me.CheckBox6.Height = 0.1667!
        Me.CheckBox6.Left = 6.1667!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = ""
        Me.CheckBox6.Top = 4.3125!
        Me.CheckBox6.Width = 0.1806!
        Me.CheckBox7.Height = 0.1667!
        Me.CheckBox7.Left = 4.250001!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        Me.CheckBox7.Top = 6.0625!
        Me.CheckBox7.Width = 0.1806!
        Me.CheckBox8.Height = 0.1667!
        Me.CheckBox8.Left = 4.250001!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = ""
        Me.CheckBox8.Top = 6.3125!
        Me.CheckBox8.Width = 0.1806!
        Me.CheckBox9.Height = 0.1667!
        Me.CheckBox9.Left = 4.250001!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = ""
        Me.CheckBox9.Top = 8.4375!
        Me.CheckBox9.Width = 0.1806!
        '
        'Header2
        '
        Me.Header2.Height = 0.0!
        Me.Header2.Name = "Header2"
        Me.Header2.Visible = False
        '
        'Footer2
        '
        Me.Footer2.CanGrow = False
        Me.Footer2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label15, Me.TextBox1, Me.Line1, Me.Line2})
        Me.Footer2.Height = 0.2917!
        Me.Footer2.KeepTogether = True
        Me.Footer2.Name = "Footer2"
        '
        'Label15
        '
        Me.Label15.Height = 0.2083!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.2917!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "ST1-13"
        Me.Label15.Top = 0.0833!
        Me.Label15.Width = 0.6667!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.2083!
        Me.TextBox1.Left = 5.333001!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: right"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "2/11/1999"
        Me.TextBox1.Top = 0.0833!
        Me.TextBox1.Width = 2.125!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.028!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.055!
        Me.Line1.Width = 7.872!
        Me.Line1.X1 = 0.028!
        Me.Line1.X2 = 7.9!
        Me.Line1.Y1 = 0.055!
        Me.Line1.Y2 = 0.055!
        '
        'Line2
        '
        Me.Line2.Height = 0.015!
        Me.Line2.Left = 0.028!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 7.872!
        Me.Line2.X1 = 0.028!
        Me.Line2.X2 = 7.9!
        Me.Line2.Y1 = 0.015!
        Me.Line2.Y2 = 0.0!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label34, Me.Label299, Me.Label43, Me.Label51, Me.Line53, Me.txtEffectiveDate, Me.Label244, Me.Label275, Me.Label279, Me.Label281, Me.Label283, Me.Label287, Me.Label291, Me.Label293, Me.Label294, Me.Label296, Me.txtNoInformationDescription, Me.txtCounty, Me.txtOverAgeLimitChildName, Me.txtOverAgeLimitChildAge, Me.txtForwardedDate, Me.txtForwardedAgency, Me.txtAgencyPhoneNumber, Me.txtOtherDescription, Me.Label300, Me.Label301, Me.Label302, Me.Label303, Me.Label304, Me.Label305, Me.Label306, Me.Line326, Me.Line327, Me.Line328, Me.Line329, Me.Line330, Me.Line331, Me.Label264, Me.Line265, Me.Line266, Me.Line267, Me.Line268, Me.Line269, Me.Line270, Me.Line271, Me.Line272, Me.Text281, Me.Text282, Me.Text283, Me.txtNOAText, Me.CheckBox10, Me.CheckBox12, Me.CheckBox16, Me.CheckBox17, Me.CheckBox18, Me.CheckBox15, Me.CheckBox14, Me.CheckBox13, Me.CheckBox19, Me.Label261, Me.Label262, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.Label44, Me.Line4, Me.Label46, Me.Line6, Me.Label47, Me.Line8, Me.Label53, Me.Line10, Me.Label54, Me.Line12, Me.Label56, Me.Line14, Me.Label57, Me.Line16, Me.Label64, Me.Line18, Me.Label90, Me.Line19, Me.Line20})
        Me.GroupHeader2.Height = 9.534638!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Label34
        '
        Me.Label34.Height = 0.1875!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.04191665!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Սկսած ______________ :"
        Me.Label34.Top = 3.78125!
        Me.Label34.Width = 3.75!
        '
        'Label299
        '
        Me.Label299.Height = 0.1666667!
        Me.Label299.HyperLink = Nothing
        Me.Label299.Left = 0.04141665!
        Me.Label299.Name = "Label299"
        Me.Label299.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label299.Tag = ""
        Me.Label299.Text = "        You requested child care services from another child care agency."
        Me.Label299.Top = 7.489917!
        Me.Label299.Width = 3.229167!
        '
        'Label43
        '
        Me.Label43.Height = 0.5416667!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.11825!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label43.Tag = ""
        Me.Label43.Text = resources.GetString("Label43.Text")
        Me.Label43.Top = 8.957916!
        Me.Label43.Width = 3.708333!
        '
        'Label51
        '
        Me.Label51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Height = 0.2083333!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.04191665!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-size: 1" &
    "2pt; font-weight: bold; text-align: center"
        Me.Label51.Tag = ""
        Me.Label51.Text = "TERMINATION OF CHILD CARE SERVICES"
        Me.Label51.Top = 3.40625!
        Me.Label51.Width = 3.791667!
        '
        'Line53
        '
        Me.Line53.Height = 6.104083!
        Me.Line53.Left = 3.864833!
        Me.Line53.LineWeight = 5.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 3.395833!
        Me.Line53.Width = 0.01041698!
        Me.Line53.X1 = 3.864833!
        Me.Line53.X2 = 3.87525!
        Me.Line53.Y1 = 3.395833!
        Me.Line53.Y2 = 9.499916!
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.DataField = "EffectiveDate"
        Me.txtEffectiveDate.Height = 0.1458333!
        Me.txtEffectiveDate.Left = 0.40625!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
        Me.txtEffectiveDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = "EffectiveDate"
        Me.txtEffectiveDate.Top = 3.822917!
        Me.txtEffectiveDate.Width = 0.99!
        '
        'Label244
        '
        Me.Label244.Height = 0.2083333!
        Me.Label244.HyperLink = Nothing
        Me.Label244.Left = 0.04191665!
        Me.Label244.Name = "Label244"
        Me.Label244.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label244.Tag = ""
        Me.Label244.Text = "ԱՀԱ ԹԵ ԻՆՉՈՒ."
        Me.Label244.Top = 4.28125!
        Me.Label244.Width = 3.75!
        '
        'Label275
        '
        Me.Label275.Height = 0.5520833!
        Me.Label275.HyperLink = Nothing
        Me.Label275.Left = 0.04191665!
        Me.Label275.Name = "Label275"
        Me.Label275.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label275.Tag = ""
        Me.Label275.Text = resources.GetString("Label275.Text")
        Me.Label275.Top = 4.572917!
        Me.Label275.Width = 3.71875!
        '
        'Label279
        '
        Me.Label279.Height = 0.2916667!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 0.04191665!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label279.Tag = ""
        Me.Label279.Text = "        Your CalWORKs activity has ended and you are not eligible for child care a" &
    "t this time."
        Me.Label279.Top = 5.822917!
        Me.Label279.Width = 3.65625!
        '
        'Label281
        '
        Me.Label281.Height = 0.15625!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 0.04191665!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label281.Tag = ""
        Me.Label281.Text = "        You did not give the following information we asked for: "
        Me.Label281.Top = 6.15625!
        Me.Label281.Width = 3.708333!
        '
        'Label283
        '
        Me.Label283.Height = 0.1666667!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 0.04191665!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label283.Tag = ""
        Me.Label283.Text = "        You moved out of                                                                       county ."
        Me.Label283.Top = 6.65625!
        Me.Label283.Width = 3.479167!
        '
        'Label287
        '
        Me.Label287.Height = 0.1666667!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 0.04191665!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label287.Tag = ""
        Me.Label287.Text = "        Your child                                                            "
        Me.Label287.Top = 7.072917!
        Me.Label287.Width = 2.479167!
        '
        'Label291
        '
        Me.Label291.Height = 0.1666667!
        Me.Label291.HyperLink = Nothing
        Me.Label291.Left = 0.04141665!
        Me.Label291.Name = "Label291"
        Me.Label291.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label291.Tag = ""
        Me.Label291.Text = "        Այլ "
        Me.Label291.Top = 8.158833!
        Me.Label291.Width = 0.625!
        '
        'Label293
        '
        Me.Label293.Height = 0.2083333!
        Me.Label293.HyperLink = Nothing
        Me.Label293.Left = 0.167!
        Me.Label293.Name = "Label293"
        Me.Label293.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label293.Tag = ""
        Me.Label293.Text = "ձեր Երեխայի խնամքի համար վճարումները կդադարեցվեն; "
        Me.Label293.Top = 3.969!
        Me.Label293.Width = 3.87475!
        '
        'Label294
        '
        Me.Label294.Height = 0.5520833!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 0.04191665!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label294.Tag = ""
        Me.Label294.Text = resources.GetString("Label294.Text")
        Me.Label294.Top = 5.197917!
        Me.Label294.Width = 3.71875!
        '
        'Label296
        '
        Me.Label296.Height = 0.1666667!
        Me.Label296.HyperLink = Nothing
        Me.Label296.Left = 0.04191665!
        Me.Label296.Name = "Label296"
        Me.Label296.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label296.Tag = ""
        Me.Label296.Text = "        You asked us to stop paying your child care provider."
        Me.Label296.Top = 6.864583!
        Me.Label296.Width = 3.708333!
        '
        'txtNoInformationDescription
        '
        Me.txtNoInformationDescription.DataField = "NoInformationDescription"
        Me.txtNoInformationDescription.Height = 0.3020833!
        Me.txtNoInformationDescription.Left = 0.04191665!
        Me.txtNoInformationDescription.Name = "txtNoInformationDescription"
        Me.txtNoInformationDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; text-decoration: underline"
        Me.txtNoInformationDescription.Tag = "Source=NoInformationDescription;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtNoInformationDescription.Text = "NoInformationDescription"
        Me.txtNoInformationDescription.Top = 6.3125!
        Me.txtNoInformationDescription.Width = 3.708333!
        '
        'txtCounty
        '
        Me.txtCounty.CanGrow = False
        Me.txtCounty.DataField = "County"
        Me.txtCounty.Height = 0.1666667!
        Me.txtCounty.Left = 1.15625!
        Me.txtCounty.Name = "txtCounty"
        Me.txtCounty.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.txtCounty.Tag = "Source=County;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtCounty.Text = "County"
        Me.txtCounty.Top = 6.647916!
        Me.txtCounty.Width = 1.84375!
        '
        'txtOverAgeLimitChildName
        '
        Me.txtOverAgeLimitChildName.CanGrow = False
        Me.txtOverAgeLimitChildName.DataField = "OverAgeLimitChildName"
        Me.txtOverAgeLimitChildName.Height = 0.1666667!
        Me.txtOverAgeLimitChildName.Left = 0.79225!
        Me.txtOverAgeLimitChildName.Name = "txtOverAgeLimitChildName"
        Me.txtOverAgeLimitChildName.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; white-space: nowrap"
        Me.txtOverAgeLimitChildName.Tag = "Source=OverAgeLimitChildName;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtOverAgeLimitChildName.Text = "OverAgeLimitChildName"
        Me.txtOverAgeLimitChildName.Top = 7.067916!
        Me.txtOverAgeLimitChildName.Width = 1.666667!
        '
        'txtOverAgeLimitChildAge
        '
        Me.txtOverAgeLimitChildAge.DataField = "OverAgeLimitChildAge"
        Me.txtOverAgeLimitChildAge.Height = 0.1666667!
        Me.txtOverAgeLimitChildAge.Left = 2.63525!
        Me.txtOverAgeLimitChildAge.Name = "txtOverAgeLimitChildAge"
        Me.txtOverAgeLimitChildAge.OutputFormat = resources.GetString("txtOverAgeLimitChildAge.OutputFormat")
        Me.txtOverAgeLimitChildAge.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.txtOverAgeLimitChildAge.Tag = "Source=OverAgeLimitChildAge;EnableMode=12;Edited=0;DataType=19;Clear=-1"
        Me.txtOverAgeLimitChildAge.Text = "OverAgeLimitChildAge"
        Me.txtOverAgeLimitChildAge.Top = 7.067916!
        Me.txtOverAgeLimitChildAge.Width = 0.25!
        '
        'txtForwardedDate
        '
        Me.txtForwardedDate.DataField = "ForwardedDate"
        Me.txtForwardedDate.Height = 0.167!
        Me.txtForwardedDate.Left = 0.53075!
        Me.txtForwardedDate.Name = "txtForwardedDate"
        Me.txtForwardedDate.OutputFormat = resources.GetString("txtForwardedDate.OutputFormat")
        Me.txtForwardedDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
    "pt; font-weight: normal; text-align: left"
        Me.txtForwardedDate.Tag = "Source=ForwardedDate;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtForwardedDate.Text = "ForwardedDate"
        Me.txtForwardedDate.Top = 7.645916!
        Me.txtForwardedDate.Width = 0.6770833!
        '
        'txtForwardedAgency
        '
        Me.txtForwardedAgency.CanGrow = False
        Me.txtForwardedAgency.DataField = "ForwardedAgency"
        Me.txtForwardedAgency.Height = 0.1666667!
        Me.txtForwardedAgency.Left = 0.4275834!
        Me.txtForwardedAgency.Name = "txtForwardedAgency"
        Me.txtForwardedAgency.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; white-space: nowrap"
        Me.txtForwardedAgency.Tag = "Source=ForwardedAgency;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtForwardedAgency.Text = "ForwardedAgency"
        Me.txtForwardedAgency.Top = 7.813!
        Me.txtForwardedAgency.Width = 2.21875!
        '
        'txtAgencyPhoneNumber
        '
        Me.txtAgencyPhoneNumber.DataField = "AgencyPhoneNumber"
        Me.txtAgencyPhoneNumber.Height = 0.1666667!
        Me.txtAgencyPhoneNumber.Left = 0.7815833!
        Me.txtAgencyPhoneNumber.Name = "txtAgencyPhoneNumber"
        Me.txtAgencyPhoneNumber.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.txtAgencyPhoneNumber.Tag = "Source=AgencyPhoneNumber;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtAgencyPhoneNumber.Text = "AgencyPhoneNumber"
        Me.txtAgencyPhoneNumber.Top = 7.98!
        Me.txtAgencyPhoneNumber.Width = 1.219!
        '
        'txtOtherDescription
        '
        Me.txtOtherDescription.CanGrow = False
        Me.txtOtherDescription.DataField = "OtherDescription"
        Me.txtOtherDescription.Height = 0.7990841!
        Me.txtOtherDescription.Left = 0.70225!
        Me.txtOtherDescription.Name = "txtOtherDescription"
        Me.txtOtherDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; text-decoration: underline"
        Me.txtOtherDescription.Tag = "Source=OtherDescription;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtOtherDescription.Text = "OtherDescription"
        Me.txtOtherDescription.Top = 8.158916!
        Me.txtOtherDescription.Width = 3.124!
        '
        'Label300
        '
        Me.Label300.Height = 0.1666667!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 0.04141665!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = "Effective"
        Me.Label300.Top = 7.646167!
        Me.Label300.Width = 0.4895833!
        '
        'Label301
        '
        Me.Label301.Height = 0.1666667!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 1.208083!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label301.Tag = ""
        Me.Label301.Text = "your case was forwarded to the following"
        Me.Label301.Top = 7.646167!
        Me.Label301.Width = 2.125!
        '
        'Label302
        '
        Me.Label302.Height = 0.1666667!
        Me.Label302.HyperLink = Nothing
        Me.Label302.Left = 0.04224998!
        Me.Label302.Name = "Label302"
        Me.Label302.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label302.Tag = ""
        Me.Label302.Text = "agency"
        Me.Label302.Top = 7.812916!
        Me.Label302.Width = 0.375!
        '
        'Label303
        '
        Me.Label303.Height = 0.1666667!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 0.04224998!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label303.Tag = ""
        Me.Label303.Text = "Phone number"
        Me.Label303.Top = 7.979583!
        Me.Label303.Width = 0.75!
        '
        'Label304
        '
        Me.Label304.Height = 0.1666667!
        Me.Label304.HyperLink = Nothing
        Me.Label304.Left = 2.50025!
        Me.Label304.Name = "Label304"
        Me.Label304.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label304.Tag = ""
        Me.Label304.Text = "is"
        Me.Label304.Top = 7.072917!
        Me.Label304.Width = 0.1354167!
        '
        'Label305
        '
        Me.Label305.Height = 0.1666667!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 2.885667!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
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
        Me.Label306.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label306.Tag = ""
        Me.Label306.Text = "years old, which is over the age we can pay for and he/she is not disabled or und" &
    "er court supervision."
        Me.Label306.Top = 7.239583!
        Me.Label306.Width = 3.489583!
        '
        'Line326
        '
        Me.Line326.Height = 0!
        Me.Line326.Left = 1.12525!
        Me.Line326.LineWeight = 0!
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
        Me.Line327.Height = 0!
        Me.Line327.Left = 0.8029166!
        Me.Line327.LineWeight = 0!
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
        Me.Line328.Height = 0!
        Me.Line328.Left = 2.646083!
        Me.Line328.LineWeight = 0!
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
        Me.Line329.Height = 0!
        Me.Line329.Left = 0.54075!
        Me.Line329.LineWeight = 0!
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
        Me.Line330.Height = 0!
        Me.Line330.Left = 0.4178334!
        Me.Line330.LineWeight = 0!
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
        Me.Line331.Height = 0!
        Me.Line331.Left = 0.7818333!
        Me.Line331.LineWeight = 0!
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
        Me.Label264.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label264.Tag = ""
        Me.Label264.Text = "(ADDRESSEE)"
        Me.Label264.Top = 1.78125!
        Me.Label264.Width = 1.083333!
        '
        'Line265
        '
        Me.Line265.Height = 0.208333!
        Me.Line265.Left = 0.08358331!
        Me.Line265.LineWeight = 0!
        Me.Line265.Name = "Line265"
        Me.Line265.Tag = ""
        Me.Line265.Top = 2.15625!
        Me.Line265.Width = 0!
        Me.Line265.X1 = 0.08358331!
        Me.Line265.X2 = 0.08358331!
        Me.Line265.Y1 = 2.15625!
        Me.Line265.Y2 = 2.364583!
        '
        'Line266
        '
        Me.Line266.Height = 0!
        Me.Line266.Left = 0.08358331!
        Me.Line266.LineWeight = 0!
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
        Me.Line267.LineWeight = 0!
        Me.Line267.Name = "Line267"
        Me.Line267.Tag = ""
        Me.Line267.Top = 2.614583!
        Me.Line267.Width = 0!
        Me.Line267.X1 = 0.08358331!
        Me.Line267.X2 = 0.08358331!
        Me.Line267.Y1 = 2.614583!
        Me.Line267.Y2 = 2.822917!
        '
        'Line268
        '
        Me.Line268.Height = 0!
        Me.Line268.Left = 0.08358331!
        Me.Line268.LineWeight = 0!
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
        Me.Line269.LineWeight = 0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 2.614583!
        Me.Line269.Width = 0!
        Me.Line269.X1 = 3.083583!
        Me.Line269.X2 = 3.083583!
        Me.Line269.Y1 = 2.614583!
        Me.Line269.Y2 = 2.822917!
        '
        'Line270
        '
        Me.Line270.Height = 0!
        Me.Line270.Left = 2.791917!
        Me.Line270.LineWeight = 0!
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
        Me.Line271.LineWeight = 0!
        Me.Line271.Name = "Line271"
        Me.Line271.Tag = ""
        Me.Line271.Top = 2.15625!
        Me.Line271.Width = 0!
        Me.Line271.X1 = 3.083583!
        Me.Line271.X2 = 3.083583!
        Me.Line271.Y1 = 2.15625!
        Me.Line271.Y2 = 2.364583!
        '
        'Line272
        '
        Me.Line272.Height = 0!
        Me.Line272.Left = 2.791917!
        Me.Line272.LineWeight = 0!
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
        'Label261
        '
        Me.Label261.Height = 0.4996669!
        Me.Label261.HyperLink = Nothing
        Me.Label261.Left = 3.958!
        Me.Label261.Name = "Label261"
        Me.Label261.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label261.Tag = ""
        Me.Label261.Text = "Հարցե՞ր  Զանգահարեք աշխատակազմին վերոնշյալ գործակալությունում: Դուք նույնպես կարո" &
    "ղ եք զանգահարել, եթե կարծում եք որ այս ծանուցումը սխալ է:"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""
        Me.Label261.Top = 2.115!
        Me.Label261.Width = 3.916667!
        '
        'Label262
        '
        Me.Label262.Height = 0.4786673!
        Me.Label262.HyperLink = Nothing
        Me.Label262.Left = 3.958!
        Me.Label262.Name = "Label262"
        Me.Label262.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label262.Tag = ""
        Me.Label262.Text = "Նահանգային լսում. Եթե կարծում եք որ այս գործողությունը սխալ է, կարող եք խնդրել լս" &
    "ում: Այս էջի հետևի մասը բացատրում է ինչպես անել այն:"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""
        Me.Label262.Top = 2.656333!
        Me.Label262.Width = 3.916667!
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = False
        Me.TextBox7.DataField = "AgencyCityStateZip"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 4.816334!
    End Sub

End Class
