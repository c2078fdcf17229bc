Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST115))
        '
        'Line284
        '
        Me.Line284.Left = 5.3!
        Me.Line284.LineWeight = 0.0!
        Me.Line284.Name = "Line284"
        Me.Line284.Tag = ""
        Me.Line284.Top = 2.239583!
        Me.Line284.Width = 2.490972!
        Me.Line284.X1 = 5.3!
        Me.Line284.X2 = 7.790972!
        Me.Line284.Y1 = 2.239583!
        Me.Line284.Y2 = 2.239583!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.0!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" & _
    "t; ddo-char-set: 1"
        Me.Label25.Tag = ""
        Me.Label25.Text = "(DESTINARIO)"
        Me.Label25.Top = 2.166667!
        Me.Label25.Width = 1.166667!
        '
        'Line265
        '
        Me.Line265.Height = 0.208333!
        Me.Line265.Left = 0.04166667!
        Me.Line265.LineWeight = 0.0!
        Me.Line265.Name = "Line265"
        Me.Line265.Tag = ""
        Me.Line265.Top = 2.541667!
        Me.Line265.Width = 0.0!
        Me.Line265.X1 = 0.04166667!
        Me.Line265.X2 = 0.04166667!
        Me.Line265.Y1 = 2.541667!
        Me.Line265.Y2 = 2.75!
        '
        'Line266
        '
        Me.Line266.Height = 0.0!
        Me.Line266.Left = 0.04166667!
        Me.Line266.LineWeight = 0.0!
        Me.Line266.Name = "Line266"
        Me.Line266.Tag = ""
        Me.Line266.Top = 2.541667!
        Me.Line266.Width = 0.2916666!
        Me.Line266.X1 = 0.04166667!
        Me.Line266.X2 = 0.3333333!
        Me.Line266.Y1 = 2.541667!
        Me.Line266.Y2 = 2.541667!
        '
        'Line267
        '
        Me.Line267.Height = 0.208333!
        Me.Line267.Left = 0.04166667!
        Me.Line267.LineWeight = 0.0!
        Me.Line267.Name = "Line267"
        Me.Line267.Tag = ""
        Me.Line267.Top = 3.0!
        Me.Line267.Width = 0.0!
        Me.Line267.X1 = 0.04166667!
        Me.Line267.X2 = 0.04166667!
        Me.Line267.Y1 = 3.0!
        Me.Line267.Y2 = 3.208333!
        '
        'Line268
        '
        Me.Line268.Height = 0.0!
        Me.Line268.Left = 0.04166667!
        Me.Line268.LineWeight = 0.0!
        Me.Line268.Name = "Line268"
        Me.Line268.Tag = ""
        Me.Line268.Top = 3.208333!
        Me.Line268.Width = 0.2916666!
        Me.Line268.X1 = 0.04166667!
        Me.Line268.X2 = 0.3333333!
        Me.Line268.Y1 = 3.208333!
        Me.Line268.Y2 = 3.208333!
        '
        'Line269
        '
        Me.Line269.Height = 0.208333!
        Me.Line269.Left = 3.041667!
        Me.Line269.LineWeight = 0.0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 3.0!
        Me.Line269.Width = 0.0!
        Me.Line269.X1 = 3.041667!
        Me.Line269.X2 = 3.041667!
        Me.Line269.Y1 = 3.0!
        Me.Line269.Y2 = 3.208333!
        '
        'Line270
        '
        Me.Line270.Height = 0.0!
        Me.Line270.Left = 2.75!
        Me.Line270.LineWeight = 0.0!
        Me.Line270.Name = "Line270"
        Me.Line270.Tag = ""
        Me.Line270.Top = 3.208333!
        Me.Line270.Width = 0.291667!
        Me.Line270.X1 = 2.75!
        Me.Line270.X2 = 3.041667!
        Me.Line270.Y1 = 3.208333!
        Me.Line270.Y2 = 3.208333!
        '
        'Line271
        '
        Me.Line271.Height = 0.208333!
        Me.Line271.Left = 3.041667!
        Me.Line271.LineWeight = 0.0!
        Me.Line271.Name = "Line271"
        Me.Line271.Tag = ""
        Me.Line271.Top = 2.541667!
        Me.Line271.Width = 0.0!
        Me.Line271.X1 = 3.041667!
        Me.Line271.X2 = 3.041667!
        Me.Line271.Y1 = 2.541667!
        Me.Line271.Y2 = 2.75!
        '
        'Line272
        '
        Me.Line272.Height = 0.0!
        Me.Line272.Left = 2.75!
        Me.Line272.LineWeight = 0.0!
        Me.Line272.Name = "Line272"
        Me.Line272.Tag = ""
        Me.Line272.Top = 2.541667!
        Me.Line272.Width = 0.291667!
        Me.Line272.X1 = 2.75!
        Me.Line272.X2 = 3.041667!
        Me.Line272.Y1 = 2.541667!
        Me.Line272.Y2 = 2.541667!
        '
        'Text281
        '
        Me.Text281.DataField = "FamilyName"
        Me.Text281.Height = 0.1666667!
        Me.Text281.Left = 0.1666667!
        Me.Text281.Name = "Text281"
        Me.Text281.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text281.Tag = ""
        Me.Text281.Text = "FamilyName"
        Me.Text281.Top = 2.583333!
        Me.Text281.Width = 2.833333!
        '
        'Text282
        '
        Me.Text282.DataField = "StreetAddress"
        Me.Text282.Height = 0.1666667!
        Me.Text282.Left = 0.1666667!
        Me.Text282.Name = "Text282"
        Me.Text282.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text282.Tag = ""
        Me.Text282.Text = "StreetAddress"
        Me.Text282.Top = 2.791667!
        Me.Text282.Width = 2.833333!
        '
        'Text283
        '
        Me.Text283.DataField = "CityStateZipCode"
        Me.Text283.Height = 0.1666667!
        Me.Text283.Left = 0.1666667!
        Me.Text283.Name = "Text283"
        Me.Text283.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text283.Tag = ""
        Me.Text283.Text = "=([CityState]) & "" "" & (FormatField([ZipCode],""ZipCode""))"
        Me.Text283.Top = 3.0!
        Me.Text283.Width = 2.833333!
        '
        'Label46
        '
        Me.Label46.Height = 0.1666667!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.0!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _
    "text-align: left; ddo-char-set: 1"
        Me.Label46.Tag = ""
        Me.Label46.Text = "ST1-15"
        Me.Label46.Top = 10.33333!
        Me.Label46.Width = 0.6666667!
        '
        'Line44
        '
        Me.Line44.Height = 0.0!
        Me.Line44.Left = 0.0!
        Me.Line44.LineWeight = 0.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Tag = ""
        Me.Line44.Top = 10.25!
        Me.Line44.Width = 8.0!
        Me.Line44.X1 = 0.0!
        Me.Line44.X2 = 8.0!
        Me.Line44.Y1 = 10.25!
        Me.Line44.Y2 = 10.25!
        '
        'Line45
        '
        Me.Line45.Height = 0.0!
        Me.Line45.Left = 0.0!
        Me.Line45.LineWeight = 0.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 10.29167!
        Me.Line45.Width = 8.0!
        Me.Line45.X1 = 0.0!
        Me.Line45.X2 = 8.0!
        Me.Line45.Y1 = 10.29167!
        Me.Line45.Y2 = 10.29167!
        '
        'Comments
        '
        Me.Comments.DataField = "Comments"
        Me.Comments.Height = 2.252083!
        Me.Comments.Left = 4.0!
        Me.Comments.Name = "Comments"
        Me.Comments.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & _
    " normal; text-align: left; ddo-char-set: 1"
        Me.Comments.Tag = ""
        Me.Comments.Text = "Comments"
        Me.Comments.Top = 7.166667!
        Me.Comments.Width = 3.917!
        '
        'Label451
        '
        Me.Label451.Height = 0.1770833!
        Me.Label451.HyperLink = Nothing
        Me.Label451.Left = 0.04166667!
        Me.Label451.Name = "Label451"
        Me.Label451.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
    "; ddo-char-set: 1"
        Me.Label451.Tag = ""
        Me.Label451.Text = "$"
        Me.Label451.Top = 4.708333!
        Me.Label451.Width = 0.1354167!
        '
        'Label452
        '
        Me.Label452.Height = 0.1770833!
        Me.Label452.HyperLink = Nothing
        Me.Label452.Left = 0.9895833!
        Me.Label452.Name = "Label452"
        Me.Label452.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
    "; ddo-char-set: 1"
        Me.Label452.Tag = ""
        Me.Label452.Text = "por "
        Me.Label452.Top = 4.708333!
        Me.Label452.Width = 0.2916667!
        '
        'Label453
        '
        Me.Label453.Height = 0.1770833!
        Me.Label453.HyperLink = Nothing
        Me.Label453.Left = 1.6875!
        Me.Label453.Name = "Label453"
        Me.Label453.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
    "; ddo-char-set: 1"
        Me.Label453.Tag = ""
        Me.Label453.Text = "a $"
        Me.Label453.Top = 4.708333!
        Me.Label453.Width = 0.25!
        '
        'Label454
        '
        Me.Label454.Height = 0.1770833!
        Me.Label454.HyperLink = Nothing
        Me.Label454.Left = 2.760417!
        Me.Label454.Name = "Label454"
        Me.Label454.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
    "; ddo-char-set: 1"
        Me.Label454.Tag = ""
        Me.Label454.Text = "por "
        Me.Label454.Top = 4.708333!
        Me.Label454.Width = 0.2395833!
        '
        'Line459
        '
        Me.Line459.Height = 0.0!
        Me.Line459.Left = 0.1145833!
        Me.Line459.LineWeight = 0.0!
        Me.Line459.Name = "Line459"
        Me.Line459.Tag = ""
        Me.Line459.Top = 4.875!
        Me.Line459.Width = 0.8333334!
        Me.Line459.X1 = 0.1145833!
        Me.Line459.X2 = 0.9479167!
        Me.Line459.Y1 = 4.875!
        Me.Line459.Y2 = 4.875!
        '
        'Line460
        '
        Me.Line460.Height = 0.0!
        Me.Line460.Left = 1.28125!
        Me.Line460.LineWeight = 0.0!
        Me.Line460.Name = "Line460"
        Me.Line460.Tag = ""
        Me.Line460.Top = 4.875!
        Me.Line460.Width = 0.375!
        Me.Line460.X1 = 1.28125!
        Me.Line460.X2 = 1.65625!
        Me.Line460.Y1 = 4.875!
        Me.Line460.Y2 = 4.875!
        '
        'Line461
        '
        Me.Line461.Height = 0.0!
        Me.Line461.Left = 1.90625!
        Me.Line461.LineWeight = 0.0!
        Me.Line461.Name = "Line461"
        Me.Line461.Tag = ""
        Me.Line461.Top = 4.875!
        Me.Line461.Width = 0.833333!
        Me.Line461.X1 = 1.90625!
        Me.Line461.X2 = 2.739583!
        Me.Line461.Y1 = 4.875!
        Me.Line461.Y2 = 4.875!
        '
        'Line462
        '
        Me.Line462.Height = 0.0!
        Me.Line462.Left = 2.989583!
        Me.Line462.LineWeight = 0.0!
        Me.Line462.Name = "Line462"
        Me.Line462.Tag = ""
        Me.Line462.Top = 4.875!
        Me.Line462.Width = 0.416667!
        Me.Line462.X1 = 2.989583!
        Me.Line462.X2 = 3.40625!
        Me.Line462.Y1 = 4.875!
        Me.Line462.Y2 = 4.875!
        '
        'Text48
        '
        Me.Text48.Height = 0.1666667!
        Me.Text48.Left = 5.563!
        Me.Text48.Name = "Text48"
        Me.Text48.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " & _
    "text-align: right"
        Me.Text48.Tag = ""
        Me.Text48.Text = "1/14/1999"
        Me.Text48.Top = 10.333!
        Me.Text48.Width = 2.417!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "ChangePaymentAmount"
        Me.CheckBox11.Height = 0.125!
        Me.CheckBox11.Left = 0.038!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = ""
        Me.CheckBox11.Top = 4.25!
        Me.CheckBox11.Width = 0.17!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "ChangeCalWORKsPaymentMethod"
        Me.CheckBox12.Height = 0.125!
        Me.CheckBox12.Left = 0.03800011!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = ""
        Me.CheckBox12.Top = 4.885!
        Me.CheckBox12.Width = 0.17!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "ChangeProvider"
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 0.02699995!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = ""
        Me.CheckBox13.Top = 5.417!
        Me.CheckBox13.Width = 0.1806!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "RateChanged"
        Me.CheckBox16.Height = 0.1667!
        Me.CheckBox16.Left = 0.05200005!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = ""
        Me.CheckBox16.Top = 6.305!
        Me.CheckBox16.Width = 0.1806!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "ProviderChanged"
        Me.CheckBox17.Height = 0.1667!
        Me.CheckBox17.Left = 0.05200005!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = ""
        Me.CheckBox17.Top = 6.485!
        Me.CheckBox17.Width = 0.1806!
        '
        'CheckBox18
        '
        Me.CheckBox18.DataField = "AgeChanged"
        Me.CheckBox18.Height = 0.1667!
        Me.CheckBox18.Left = 0.05200005!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = ""
        Me.CheckBox18.Top = 6.664998!
        Me.CheckBox18.Width = 0.1806!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "HoursChanged"
        Me.CheckBox15.Height = 0.1667!
        Me.CheckBox15.Left = 0.05200005!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = ""
        Me.CheckBox15.Top = 6.834999!
        Me.CheckBox15.Width = 0.1806!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "ChangedPaymentLimits"
        Me.CheckBox14.Height = 0.1667!
        Me.CheckBox14.Left = 0.05200005!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = ""
        Me.CheckBox14.Top = 7.015!
        Me.CheckBox14.Width = 0.1806!
        '
        'CheckBox19
        '
        Me.CheckBox19.DataField = "ChangeRequested"
        Me.CheckBox19.Height = 0.1667!
        Me.CheckBox19.Left = 0.05200005!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = ""
        Me.CheckBox19.Top = 7.194998!
        Me.CheckBox19.Width = 0.1806!
        '
        'CheckBox20
        '
        Me.CheckBox20.DataField = "Other"
        Me.CheckBox20.Height = 0.1667!
        Me.CheckBox20.Left = 0.05200005!
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Style = ""
        Me.CheckBox20.Text = ""
        Me.CheckBox20.Top = 7.374999!
        Me.CheckBox20.Width = 0.1806!
        '
        'Label21
        '
        Me.Label21.Height = 0.1770833!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.027!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "     Other "
        Me.Label21.Top = 7.365!
        Me.Label21.Width = 0.5416667!
        '
        'Line1
        '
        Me.Line1.Height = 0.0004169941!
        Me.Line1.Left = 5.301!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 1.562583!
        Me.Line1.Width = 2.490972!
        Me.Line1.X1 = 5.301!
        Me.Line1.X2 = 7.791972!
        Me.Line1.Y1 = 1.563!
        Me.Line1.Y2 = 1.562583!
        '
        'CheckBox33
        '
        Me.CheckBox33.DataField = "LicensedCenter1"
        Me.CheckBox33.Height = 0.125!
        Me.CheckBox33.Left = 5.021!
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Style = ""
        Me.CheckBox33.Text = ""
        Me.CheckBox33.Top = 5.0!
        Me.CheckBox33.Width = 0.125!
        '
        'CheckBox32
        '
        Me.CheckBox32.DataField = "LicenseExempt1"
        Me.CheckBox32.Height = 0.125!
        Me.CheckBox32.Left = 5.021!
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Style = ""
        Me.CheckBox32.Text = ""
        Me.CheckBox32.Top = 5.187!
        Me.CheckBox32.Width = 0.125!
        '
        'CheckBox34
        '
        Me.CheckBox34.DataField = "LicensedFamilyChildCare1"
        Me.CheckBox34.Height = 0.125!
        Me.CheckBox34.Left = 5.958!
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Style = ""
        Me.CheckBox34.Text = ""
        Me.CheckBox34.Top = 5.0!
        Me.CheckBox34.Width = 0.125!
        '
        'CheckBox35
        '
        Me.CheckBox35.DataField = "LicensedCenter2"
        Me.CheckBox35.Height = 0.125!
        Me.CheckBox35.Left = 5.021!
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Style = ""
        Me.CheckBox35.Text = ""
        Me.CheckBox35.Top = 6.792!
        Me.CheckBox35.Width = 0.125!
        '
        'CheckBox36
        '
        Me.CheckBox36.DataField = "LicenseExempt2"
        Me.CheckBox36.Height = 0.125!
        Me.CheckBox36.Left = 5.0!
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Style = ""
        Me.CheckBox36.Text = ""
        Me.CheckBox36.Top = 6.979001!
        Me.CheckBox36.Width = 0.125!
        '
        'CheckBox37
        '
        Me.CheckBox37.DataField = "LicensedFamilyChildCare2"
        Me.CheckBox37.Height = 0.125!
        Me.CheckBox37.Left = 5.989!
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Style = ""
        Me.CheckBox37.Text = ""
        Me.CheckBox37.Top = 6.792!
        Me.CheckBox37.Width = 0.125!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label55, Me.Label48, Me.Label45, Me.Label109, Me.Label50, Me.Label7, Me.Label2, Me.Box11, Me.Label3, Me.Label5, Me.Label4, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label9, Me.Label6, Me.Label27, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label311, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label11, Me.Label13, Me.Label41, Me.Label15, Me.Label8, Me.Label313, Me.Label49, Me.Label52, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label72, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Label78, Me.Label79, Me.Label82, Me.Line83, Me.Label85, Me.Label87, Me.Label89, Me.Label91, Me.Line92, Me.Label93, Me.Line94, Me.Line95, Me.Line96, Me.Line97, Me.Line98, Me.Label102, Me.Label104, Me.Label105, Me.Line106, Me.Line107, Me.Label110, Me.Line111, Me.Line112, Me.Line113, Me.Line114, Me.Line115, Me.Line116, Me.Line117, Me.Line118, Me.Line119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label131, Me.Label132, Me.Line133, Me.Line134, Me.Line135, Me.Line136, Me.Label137, Me.Label138, Me.Label139, Me.Label140, Me.Label141, Me.Line142, Me.txtHearingAddress1, Me.txtHearingAddress2, Me.txtHearingCityStateZipCode, Me.txtLocalLegalAidAddress1, Me.txtLocalLegalAidAddress, Me.txtLocalLegalAidCityStateZipCode, Me.Label314, Me.Label28, Me.Label10, Me.Label12, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9, Me.CheckBox10})
        Me.GroupFooter1.Height = 10.16667!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label55
        '
        Me.Label55.Height = 0.9166667!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.0!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label55.Tag = ""
        Me.Label55.Text = resources.GetString("Label55.Text")
        Me.Label55.Top = 9.083333!
        Me.Label55.Width = 4.125!
        '
        'Label48
        '
        Me.Label48.Height = 0.75!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.0!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label48.Tag = ""
        Me.Label48.Text = resources.GetString("Label48.Text")
        Me.Label48.Top = 8.083333!
        Me.Label48.Width = 3.916667!
        '
        'Label45
        '
        Me.Label45.Height = 0.5!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0.0!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label45.Tag = ""
        Me.Label45.Text = resources.GetString("Label45.Text")
        Me.Label45.Top = 7.583333!
        Me.Label45.Width = 4.166667!
        '
        'Label109
        '
        Me.Label109.Height = 0.125!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 4.208001!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label109.Tag = ""
        Me.Label109.Text = "NOMBRE DE LA PERSONA A  A QUIEN LE NEGARON, CAMBIARON O PARRON LOS BENEFICIOS"
        Me.Label109.Top = 6.875!
        Me.Label109.Width = 3.792!
        '
        'Label50
        '
        Me.Label50.Height = 0.25!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.0!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label50.Tag = ""
        Me.Label50.Text = "                                       La oficina de bienestar le dará información cuando usted la pida."
        Me.Label50.Top = 8.833333!
        Me.Label50.Width = 3.916667!
        '
        'Label7
        '
        Me.Label7.Height = 0.75!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.04166668!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.Top = 0.2916667!
        Me.Label7.Width = 4.083333!
        '
        'Label2
        '
        Me.Label2.Height = 0.25!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.04166668!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "SU DERECHO A UNA AUDIENCIA"
        Me.Label2.Top = 0.04166668!
        Me.Label2.Width = 4.083333!
        '
        'Box11
        '
        Me.Box11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Height = 1.083333!
        Me.Box11.Left = 0.0!
        Me.Box11.Name = "Box11"
        Me.Box11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box11.Tag = ""
        Me.Box11.Top = 0.0!
        Me.Box11.Width = 4.166667!
        '
        'Label3
        '
        Me.Label3.Height = 0.4583333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.Top = 1.208333!
        Me.Label3.Width = 4.166667!
        '
        'Label5
        '
        Me.Label5.Height = 0.2916667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.1666667!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Su asistencia monetaria/Medi-Cal no cambiará mientras espera a que se lleve a cabo la audiencia."
        Me.Label5.Top = 1.666667!
        Me.Label5.Width = 3.5!
        '
        'Label4
        '
        Me.Label4.Height = 0.2916667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.1666667!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Es posible que sus servicios de cuidado de niños no cambien mientras espera a que se lleve a cabo la audiencia." & vbCrLf
        Me.Label4.Top = 1.958333!
        Me.Label4.Width = 3.5!
        '
        'Label17
        '
        Me.Label17.Height = 0.4583333!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.1666667!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Sus estampillas para comida no cambiarán mientras espera a que se lleve a cabo la audiencia o hasta el final de su período de certificación, lo que ocurra antes." & vbCrLf
        Me.Label17.Top = 2.25!
        Me.Label17.Width = 3.5!
        '
        'Label18
        '
        Me.Label18.Height = 0.2916667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label18.Tag = ""
        Me.Label18.Text = "*"
        Me.Label18.Top = 1.666667!
        Me.Label18.Width = 0.1666667!
        '
        'Label19
        '
        Me.Label19.Height = 0.2916667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.0!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label19.Tag = ""
        Me.Label19.Text = "*"
        Me.Label19.Top = 1.958333!
        Me.Label19.Width = 0.1666667!
        '
        'Label20
        '
        Me.Label20.Height = 0.4583333!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label20.Tag = ""
        Me.Label20.Text = "*"
        Me.Label20.Top = 2.25!
        Me.Label20.Width = 0.1666667!
        '
        'Label9
        '
        Me.Label9.Height = 0.75!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.0!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.Top = 2.833333!
        Me.Label9.Width = 4.0!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.2083333!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Asist. monetaria"
        Me.Label6.Top = 3.625!
        Me.Label6.Width = 1.0!
        '
        'Label27
        '
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 1.458333!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Estamp. para comida"
        Me.Label27.Top = 3.625!
        Me.Label27.Width = 1.291667!
        '
        'Label29
        '
        Me.Label29.Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 3.042!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Cuidado de niños"
        Me.Label29.Top = 3.63!
        Me.Label29.Width = 1.083333!
        '
        'Label30
        '
        Me.Label30.Height = 0.1666667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.0!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Mientras que espera la decisión de una audiencia relacionada a:"
        Me.Label30.Top = 3.916667!
        Me.Label30.Width = 4.166667!
        '
        'Label31
        '
        Me.Label31.Height = 0.1666667!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.0!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Programa para la Transición de la Asistencia Pública al Trabajo"
        Me.Label31.Top = 4.083333!
        Me.Label31.Width = 4.166667!
        '
        'Label32
        '
        Me.Label32.Height = 0.1666667!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.0!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "No tiene que participar en las actividades."
        Me.Label32.Top = 4.458333!
        Me.Label32.Width = 4.0!
        '
        'Label33
        '
        Me.Label33.Height = 0.2916667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.1666667!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Para recibir esos servicios de apoyo, tiene que participar en la actvidad en que el condado le pidió que participara." & vbCrLf
        Me.Label33.Top = 5.5!
        Me.Label33.Width = 3.791667!
        '
        'Label311
        '
        Me.Label311.Height = 0.4583333!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 0.1666667!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label311.Tag = ""
        Me.Label311.Text = resources.GetString("Label311.Text")
        Me.Label311.Top = 5.791667!
        Me.Label311.Width = 3.791667!
        '
        'Label35
        '
        Me.Label35.Height = 0.2916667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.0!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label35.Tag = ""
        Me.Label35.Text = "*"
        Me.Label35.Top = 5.5!
        Me.Label35.Width = 0.1666667!
        '
        'Label36
        '
        Me.Label36.Height = 0.4583333!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.0!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label36.Tag = ""
        Me.Label36.Text = "*"
        Me.Label36.Top = 5.791667!
        Me.Label36.Width = 0.1666667!
        '
        'Label37
        '
        Me.Label37.Height = 0.3333333!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.0!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Cal-Learn (un programa de California para la educación de los" & vbCrLf & "padres adolescentes que reciben asistencia monetaria):"
        Me.Label37.Top = 6.333333!
        Me.Label37.Width = 4.166667!
        '
        'Label38
        '
        Me.Label38.Height = 0.2916667!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.1666667!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label38.Tag = ""
        Me.Label38.Text = "No puede participar en el Programa de Cal-Learn si le dijimos que no le podemos asistir."
        Me.Label38.Top = 6.666667!
        Me.Label38.Width = 3.583333!
        '
        'Label11
        '
        Me.Label11.Height = 0.2916667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.1666667!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Solamente pagaremos los servicios de apoyo de Cal-Learn si se trata de una actividad aprobada."
        Me.Label11.Top = 6.958333!
        Me.Label11.Width = 3.583333!
        '
        'Label13
        '
        Me.Label13.Height = 0.2916667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.0!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label13.Tag = ""
        Me.Label13.Text = "*"
        Me.Label13.Top = 6.666667!
        Me.Label13.Width = 0.1666667!
        '
        'Label41
        '
        Me.Label41.Height = 0.2916667!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.0!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label41.Tag = ""
        Me.Label41.Text = "*"
        Me.Label41.Top = 6.958333!
        Me.Label41.Width = 0.1666667!
        '
        'Label15
        '
        Me.Label15.Height = 0.1666667!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.0!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "OTRA INFORMACION"
        Me.Label15.Top = 7.375!
        Me.Label15.Width = 4.166667!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Miembros de planes de cuidado médico administrado de Medi-Cal:"
        Me.Label8.Top = 7.583333!
        Me.Label8.Width = 3.208333!
        '
        'Label313
        '
        Me.Label313.Height = 0.125!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 0.0!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label313.Tag = ""
        Me.Label313.Text = "Mantenimiento de niños y/o en relación al cuidado de la salud:"
        Me.Label313.Top = 8.083333!
        Me.Label313.Width = 3.041667!
        '
        'Label49
        '
        Me.Label49.Height = 0.125!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.0!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Planificación familiar:"
        Me.Label49.Top = 8.833333!
    End Sub

End Class
