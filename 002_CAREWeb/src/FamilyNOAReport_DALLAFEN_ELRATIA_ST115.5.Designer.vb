Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIA_ST115))
        '
        'Line267
        '
        Me.Line267.Width = 0!
        Me.Line267.X1 = 0.04166667!
        Me.Line267.X2 = 0.04166667!
        Me.Line267.Y1 = 3.0!
        Me.Line267.Y2 = 3.208333!
        '
        'Line268
        '
        Me.Line268.Height = 0!
        Me.Line268.Left = 0.04166667!
        Me.Line268.LineWeight = 0!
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
        Me.Line269.LineWeight = 0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 3.0!
        Me.Line269.Width = 0!
        Me.Line269.X1 = 3.041667!
        Me.Line269.X2 = 3.041667!
        Me.Line269.Y1 = 3.0!
        Me.Line269.Y2 = 3.208333!
        '
        'Line270
        '
        Me.Line270.Height = 0!
        Me.Line270.Left = 2.75!
        Me.Line270.LineWeight = 0!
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
        Me.Line271.LineWeight = 0!
        Me.Line271.Name = "Line271"
        Me.Line271.Tag = ""
        Me.Line271.Top = 2.541667!
        Me.Line271.Width = 0!
        Me.Line271.X1 = 3.041667!
        Me.Line271.X2 = 3.041667!
        Me.Line271.Y1 = 2.541667!
        Me.Line271.Y2 = 2.75!
        '
        'Line272
        '
        Me.Line272.Height = 0!
        Me.Line272.Left = 2.75!
        Me.Line272.LineWeight = 0!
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
        Me.Text281.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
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
        Me.Text282.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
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
        Me.Text283.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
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
        Me.Label46.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label46.Tag = ""
        Me.Label46.Text = "ST1-15"
        Me.Label46.Top = 10.33333!
        Me.Label46.Width = 0.6666667!
        '
        'Text48
        '
        Me.Text48.Height = 0.1666667!
        Me.Text48.Left = 5.333333!
        Me.Text48.Name = "Text48"
        Me.Text48.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right"
        Me.Text48.Tag = ""
        Me.Text48.Text = "2/11/1999"
        Me.Text48.Top = 10.33333!
        Me.Text48.Width = 2.416667!
        '
        'Line44
        '
        Me.Line44.Height = 0.0!
        Me.Line44.Left = 0.0!
        Me.Line44.LineWeight = 0!
        Me.Line44.Name = "Line44"
        Me.Line44.Tag = ""
        Me.Line44.Top = 10.25!
        Me.Line44.Width = 7.749306!
        Me.Line44.X1 = 0.0!
        Me.Line44.X2 = 7.749306!
        Me.Line44.Y1 = 10.25!
        Me.Line44.Y2 = 10.25!
        '
        'Line45
        '
        Me.Line45.Height = 0!
        Me.Line45.Left = 0.0!
        Me.Line45.LineWeight = 0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 10.29167!
        Me.Line45.Width = 7.75!
        Me.Line45.X1 = 0.0!
        Me.Line45.X2 = 7.75!
        Me.Line45.Y1 = 10.29167!
        Me.Line45.Y2 = 10.29167!
        '
        'Comments
        '
        Me.Comments.DataField = "Comments"
        Me.Comments.Height = 2.502083!
        Me.Comments.Left = 4.0!
        Me.Comments.Name = "Comments"
        Me.Comments.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.Comments.Tag = ""
        Me.Comments.Text = "Comments"
        Me.Comments.Top = 7.083333!
        Me.Comments.Width = 3.976001!
        '
        'Label485
        '
        Me.Label485.Height = 0.1875!
        Me.Label485.HyperLink = Nothing
        Me.Label485.Left = 1.026389!
        Me.Label485.Name = "Label485"
        Me.Label485.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label485.Tag = ""
        Me.Label485.Text = "per"
        Me.Label485.Top = 4.5!
        Me.Label485.Width = 0.2395833!
        '
        'Label486
        '
        Me.Label486.Height = 0.1875!
        Me.Label486.HyperLink = Nothing
        Me.Label486.Left = 1.849306!
        Me.Label486.Name = "Label486"
        Me.Label486.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label486.Tag = ""
        Me.Label486.Text = "to $"
        Me.Label486.Top = 4.5!
        Me.Label486.Width = 0.2708333!
        '
        'Label487
        '
        Me.Label487.Height = 0.1875!
        Me.Label487.HyperLink = Nothing
        Me.Label487.Left = 2.995139!
        Me.Label487.Name = "Label487"
        Me.Label487.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label487.Tag = ""
        Me.Label487.Text = "per"
        Me.Label487.Top = 4.5!
        Me.Label487.Width = 0.2395833!
        '
        'txtRateOld2
        '
        Me.txtRateOld2.DataField = "RateOld2"
        Me.txtRateOld2.Height = 0.1875!
        Me.txtRateOld2.Left = 0.1513889!
        Me.txtRateOld2.Name = "txtRateOld2"
        Me.txtRateOld2.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtRateOld2.Tag = "Source=RateOld;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtRateOld2.Text = "RateOld2"
        Me.txtRateOld2.Top = 4.5!
        Me.txtRateOld2.Width = 0.8333333!
        '
        'txtRateTypeOld2
        '
        Me.txtRateTypeOld2.DataField = "RateTypeOld2"
        Me.txtRateTypeOld2.Height = 0.1875!
        Me.txtRateTypeOld2.Left = 1.265972!
        Me.txtRateTypeOld2.Name = "txtRateTypeOld2"
        Me.txtRateTypeOld2.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtRateTypeOld2.Tag = "Source=RateTypeOld;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtRateTypeOld2.Text = "RateTypeOld2"
        Me.txtRateTypeOld2.Top = 4.5!
        Me.txtRateTypeOld2.Width = 0.5520833!
        '
        'txtRateNew2
        '
        Me.txtRateNew2.DataField = "RateNew2"
        Me.txtRateNew2.Height = 0.1875!
        Me.txtRateNew2.Left = 2.120139!
        Me.txtRateNew2.Name = "txtRateNew2"
        Me.txtRateNew2.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtRateNew2.Tag = "Source=RateNew;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtRateNew2.Text = "RateNew2"
        Me.txtRateNew2.Top = 4.5!
        Me.txtRateNew2.Width = 0.8333333!
        '
        'txtRateTypeNew2
        '
        Me.txtRateTypeNew2.DataField = "RateTypeNew2"
        Me.txtRateTypeNew2.Height = 0.1875!
        Me.txtRateTypeNew2.Left = 3.234722!
        Me.txtRateTypeNew2.Name = "txtRateTypeNew2"
        Me.txtRateTypeNew2.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left"
        Me.txtRateTypeNew2.Tag = "Source=RateTypeNew;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtRateTypeNew2.Text = "RateTypeNew2"
        Me.txtRateTypeNew2.Top = 4.5!
        Me.txtRateTypeNew2.Width = 0.5520833!
        '
        'Line492
        '
        Me.Line492.Height = 0!
        Me.Line492.Left = 0.1513889!
        Me.Line492.LineWeight = 0!
        Me.Line492.Name = "Line492"
        Me.Line492.Tag = ""
        Me.Line492.Top = 4.6875!
        Me.Line492.Width = 0.8541671!
        Me.Line492.X1 = 0.1513889!
        Me.Line492.X2 = 1.005556!
        Me.Line492.Y1 = 4.6875!
        Me.Line492.Y2 = 4.6875!
        '
        'Line493
        '
        Me.Line493.Height = 0!
        Me.Line493.Left = 1.286806!
        Me.Line493.LineWeight = 0!
        Me.Line493.Name = "Line493"
        Me.Line493.Tag = ""
        Me.Line493.Top = 4.6875!
        Me.Line493.Width = 0.5!
        Me.Line493.X1 = 1.286806!
        Me.Line493.X2 = 1.786806!
        Me.Line493.Y1 = 4.6875!
        Me.Line493.Y2 = 4.6875!
        '
        'Line494
        '
        Me.Line494.Height = 0!
        Me.Line494.Left = 2.161806!
        Me.Line494.LineWeight = 0!
        Me.Line494.Name = "Line494"
        Me.Line494.Tag = ""
        Me.Line494.Top = 4.6875!
        Me.Line494.Width = 0.7916658!
        Me.Line494.X1 = 2.161806!
        Me.Line494.X2 = 2.953472!
        Me.Line494.Y1 = 4.6875!
        Me.Line494.Y2 = 4.6875!
        '
        'Line495
        '
        Me.Line495.Height = 0!
        Me.Line495.Left = 3.245139!
        Me.Line495.LineWeight = 0!
        Me.Line495.Name = "Line495"
        Me.Line495.Tag = ""
        Me.Line495.Top = 4.6875!
        Me.Line495.Width = 0.5416672!
        Me.Line495.X1 = 3.245139!
        Me.Line495.X2 = 3.786806!
        Me.Line495.Y1 = 4.6875!
        Me.Line495.Y2 = 4.6875!
        '
        'Label496
        '
        Me.Label496.Height = 0.1875!
        Me.Label496.HyperLink = Nothing
        Me.Label496.Left = 0.04166667!
        Me.Label496.Name = "Label496"
        Me.Label496.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label496.Tag = ""
        Me.Label496.Text = "$"
        Me.Label496.Top = 4.510417!
        Me.Label496.Width = 0.1145833!
        '
        'CheckBox20
        '
        Me.CheckBox20.DataField = "Hours1"
        Me.CheckBox20.Height = 0.125!
        Me.CheckBox20.Left = 5.450001!
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Style = ""
        Me.CheckBox20.Text = ""
        Me.CheckBox20.Top = 3.89!
        Me.CheckBox20.Width = 0.125!
        '
        'CheckBox21
        '
        Me.CheckBox21.DataField = "Days1"
        Me.CheckBox21.Height = 0.125!
        Me.CheckBox21.Left = 5.95!
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Style = ""
        Me.CheckBox21.Text = ""
        Me.CheckBox21.Top = 3.89!
        Me.CheckBox21.Width = 0.125!
        '
        'CheckBox22
        '
        Me.CheckBox22.DataField = "Weeks1"
        Me.CheckBox22.Height = 0.125!
        Me.CheckBox22.Left = 6.370001!
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Style = ""
        Me.CheckBox22.Text = ""
        Me.CheckBox22.Top = 3.89!
        Me.CheckBox22.Width = 0.125!
        '
        'CheckBox23
        '
        Me.CheckBox23.DataField = "Months1"
        Me.CheckBox23.Height = 0.125!
        Me.CheckBox23.Left = 6.870001!
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Style = ""
        Me.CheckBox23.Text = ""
        Me.CheckBox23.Top = 3.89!
        Me.CheckBox23.Width = 0.125!
        '
        'CheckBox33
        '
        Me.CheckBox33.DataField = "LicensedCenter1"
        Me.CheckBox33.Height = 0.125!
        Me.CheckBox33.Left = 5.063801!
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Style = ""
        Me.CheckBox33.Text = ""
        Me.CheckBox33.Top = 4.84!
        Me.CheckBox33.Width = 0.125!
        '
        'CheckBox32
        '
        Me.CheckBox32.DataField = "LicenseExempt1"
        Me.CheckBox32.Height = 0.125!
        Me.CheckBox32.Left = 5.063801!
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Style = ""
        Me.CheckBox32.Text = ""
        Me.CheckBox32.Top = 5.03!
        Me.CheckBox32.Width = 0.125!
        '
        'CheckBox34
        '
        Me.CheckBox34.DataField = "LicensedFamilyChildCare1"
        Me.CheckBox34.Height = 0.125!
        Me.CheckBox34.Left = 5.823801!
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Style = ""
        Me.CheckBox34.Text = ""
        Me.CheckBox34.Top = 4.84!
        Me.CheckBox34.Width = 0.125!
        '
        'CheckBox24
        '
        Me.CheckBox24.DataField = "Hours2"
        Me.CheckBox24.Height = 0.125!
        Me.CheckBox24.Left = 5.458001!
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Style = ""
        Me.CheckBox24.Text = ""
        Me.CheckBox24.Top = 5.72!
        Me.CheckBox24.Width = 0.125!
        '
        'CheckBox25
        '
        Me.CheckBox25.DataField = "Days2"
        Me.CheckBox25.Height = 0.125!
        Me.CheckBox25.Left = 5.958001!
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Style = ""
        Me.CheckBox25.Text = ""
        Me.CheckBox25.Top = 5.72!
        Me.CheckBox25.Width = 0.125!
        '
        'CheckBox26
        '
        Me.CheckBox26.DataField = "Weeks2"
        Me.CheckBox26.Height = 0.125!
        Me.CheckBox26.Left = 6.378002!
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Style = ""
        Me.CheckBox26.Text = ""
        Me.CheckBox26.Top = 5.72!
        Me.CheckBox26.Width = 0.125!
        '
        'CheckBox27
        '
        Me.CheckBox27.DataField = "Months2"
        Me.CheckBox27.Height = 0.125!
        Me.CheckBox27.Left = 6.878002!
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Style = ""
        Me.CheckBox27.Text = ""
        Me.CheckBox27.Top = 5.72!
        Me.CheckBox27.Width = 0.125!
        '
        'CheckBox35
        '
        Me.CheckBox35.DataField = "LicensedCenter2"
        Me.CheckBox35.Height = 0.125!
        Me.CheckBox35.Left = 5.063001!
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Style = ""
        Me.CheckBox35.Text = ""
        Me.CheckBox35.Top = 6.676399!
        Me.CheckBox35.Width = 0.125!
        '
        'CheckBox36
        '
        Me.CheckBox36.DataField = "LicenseExempt2"
        Me.CheckBox36.Height = 0.125!
        Me.CheckBox36.Left = 5.063001!
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Style = ""
        Me.CheckBox36.Text = ""
        Me.CheckBox36.Top = 6.863899!
        Me.CheckBox36.Width = 0.125!
        '
        'CheckBox37
        '
        Me.CheckBox37.DataField = "LicensedFamilyChildCare2"
        Me.CheckBox37.Height = 0.125!
        Me.CheckBox37.Left = 5.823001!
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Style = ""
        Me.CheckBox37.Text = ""
        Me.CheckBox37.Top = 6.676399!
        Me.CheckBox37.Width = 0.125!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "RateChanged"
        Me.CheckBox16.Height = 0.1667!
        Me.CheckBox16.Left = 0.037!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = ""
        Me.CheckBox16.Top = 6.057001!
        Me.CheckBox16.Width = 0.1806!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "ProviderChanged"
        Me.CheckBox17.Height = 0.1667!
        Me.CheckBox17.Left = 0.037!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = ""
        Me.CheckBox17.Top = 6.237001!
        Me.CheckBox17.Width = 0.1806!
        '
        'CheckBox18
        '
        Me.CheckBox18.DataField = "AgeChanged"
        Me.CheckBox18.Height = 0.1667!
        Me.CheckBox18.Left = 0.037!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = ""
        Me.CheckBox18.Top = 6.417!
        Me.CheckBox18.Width = 0.1806!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "HoursChanged"
        Me.CheckBox15.Height = 0.1667!
        Me.CheckBox15.Left = 0.037!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = ""
        Me.CheckBox15.Top = 6.587!
        Me.CheckBox15.Width = 0.1806!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "ChangedPaymentLimits"
        Me.CheckBox14.Height = 0.1667!
        Me.CheckBox14.Left = 0.037!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = ""
        Me.CheckBox14.Top = 6.767001!
        Me.CheckBox14.Width = 0.1806!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "ChangeRequested"
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 0.037!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = ""
        Me.CheckBox13.Top = 6.947001!
        Me.CheckBox13.Width = 0.1806!
        '
        'CheckBox19
        '
        Me.CheckBox19.DataField = "Other"
        Me.CheckBox19.Height = 0.1667!
        Me.CheckBox19.Left = 0.037!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = ""
        Me.CheckBox19.Top = 7.127!
        Me.CheckBox19.Width = 0.1806!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "ChangeProvider"
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 0.0465!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = ""
        Me.CheckBox12.Top = 5.2!
        Me.CheckBox12.Width = 0.1806!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "ChangeCalWORKsPaymentMethod"
        Me.CheckBox10.Height = 0.125!
        Me.CheckBox10.Left = 0.05170059!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = ""
        Me.CheckBox10.Top = 4.75!
        Me.CheckBox10.Width = 0.17!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "ChangePaymentAmount"
        Me.CheckBox11.Height = 0.125!
        Me.CheckBox11.Left = 0.05170059!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = ""
        Me.CheckBox11.Top = 4.1299!
        Me.CheckBox11.Width = 0.17!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Visible = False
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label109, Me.Label55, Me.Label50, Me.Label48, Me.Label7, Me.Label2, Me.Box11, Me.Label3, Me.Label4, Me.Label5, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label6, Me.Label309, Me.Label23, Me.Label8, Me.Label27, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label311, Me.Label9, Me.Label10, Me.Label11, Me.Label38, Me.Label12, Me.Label13, Me.Label41, Me.Label15, Me.Label312, Me.Label45, Me.Label313, Me.Label49, Me.Label52, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label72, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Label78, Me.Label79, Me.Label82, Me.Line83, Me.Label85, Me.Label87, Me.Label89, Me.Label91, Me.Line92, Me.Label93, Me.Line94, Me.Line95, Me.Line96, Me.Line97, Me.Line98, Me.Line99, Me.Label102, Me.Label104, Me.Label105, Me.Line106, Me.Line107, Me.Label110, Me.Line111, Me.Line112, Me.Line113, Me.Line114, Me.Line115, Me.Line116, Me.Line117, Me.Line118, Me.Line119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label131, Me.Label132, Me.Line133, Me.Line134, Me.Line135, Me.Line136, Me.Label137, Me.Label138, Me.Label139, Me.Label140, Me.Label141, Me.Line142, Me.txtHearingAddress1, Me.txtHearingAddress2, Me.txtHearingCityStateZipCode, Me.txtLocalLegalAidAddress1, Me.txtLocalLegalAidAddress, Me.txtLocalLegalAidCityStateZipCode, Me.Label314, Me.Label21, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9})
        Me.GroupFooter1.Height = 10.16667!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label109
        '
        Me.Label109.Height = 0.125!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 4.291667!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label109.Tag = ""
        Me.Label109.Text = "NAME OF PERSON WHOSE BENEFITS WERE DENIED, CHANGED OR STOPPED"
        Me.Label109.Top = 6.875!
        Me.Label109.Width = 3.708333!
        '
        'Label55
        '
        Me.Label55.Height = 0.75!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.0!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label55.Tag = ""
        Me.Label55.Text = resources.GetString("Label55.Text")
        Me.Label55.Top = 9.041667!
        Me.Label55.Width = 4.125!
        '
        'Label50
        '
        Me.Label50.Height = 0.2916667!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.0!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label50.Tag = ""
        Me.Label50.Text = "                             Your welfare office will give you information when yo" &
    "u ask for it."
        Me.Label50.Top = 8.666667!
        Me.Label50.Width = 3.958333!
        '
        'Label48
        '
        Me.Label48.Height = 0.75!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.0!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label48.Tag = ""
        Me.Label48.Text = resources.GetString("Label48.Text")
        Me.Label48.Top = 7.833333!
        Me.Label48.Width = 3.958333!
        '
        'Label7
        '
        Me.Label7.Height = 0.6666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.04166668!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-weight: bold; text-align: left"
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
        Me.Label2.Text = "YOUR HEARING RIGHTS"
        Me.Label2.Top = 0.04166668!
        Me.Label2.Width = 2.458333!
        '
        'Box11
        '
        Me.Box11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Height = 1.0!
        Me.Box11.Left = 0.0!
        Me.Box11.Name = "Box11"
        Me.Box11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box11.Tag = ""
        Me.Box11.Top = 0.0!
        Me.Box11.Width = 4.166667!
        '
        'Label3
        '
        Me.Label3.Height = 0.3333333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "If you ask for a hearing before an action on Cash Aid," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Medi-Cal, Food Stamps, or Child Care takes place:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label3.Top = 1.083333!
        Me.Label3.Width = 4.166667!
        '
        'Label4
        '
        Me.Label4.Height = 0.3333333!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.1666667!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Your Cash Aid or Medi-Cal will stay the same while you wait for a hearing."
        Me.Label4.Top = 1.416667!
        Me.Label4.Width = 3.5!
        '
        'Label5
        '
        Me.Label5.Height = 0.3333333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.1666667!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Your Child Care Services may stay the same while you wait for a hearing."
        Me.Label5.Top = 1.75!
        Me.Label5.Width = 3.5!
        '
        'Label17
        '
        Me.Label17.Height = 0.3333333!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.1666667!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Your Food Stamps will stay the same until the hearing or the end of your certifica" &
    "tion period, whichever is earlier." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label17.Top = 2.083333!
        Me.Label17.Width = 3.5!
        '
        'Label18
        '
        Me.Label18.Height = 0.3333333!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label18.Tag = ""
        Me.Label18.Text = "*"
        Me.Label18.Top = 1.416667!
        Me.Label18.Width = 0.1666667!
        '
        'Label19
        '
        Me.Label19.Height = 0.3333333!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.0!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label19.Tag = ""
        Me.Label19.Text = "*"
        Me.Label19.Top = 1.75!
        Me.Label19.Width = 0.1666667!
        '
        'Label20
        '
        Me.Label20.Height = 0.3333333!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label20.Tag = ""
        Me.Label20.Text = "*"
        Me.Label20.Top = 2.083333!
        Me.Label20.Width = 0.1666667!
        '
        'Label6
        '
        Me.Label6.Height = 0.3333333!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "If the hearing decision says we are right, you will owe us for any" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "extra Cash Aid, Foo" &
    "d Stamps or Child Care Services you got." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label6.Top = 2.541667!
        Me.Label6.Width = 3.875!
        '
        'Label309
        '
        Me.Label309.Height = 0.1666667!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0.0!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label309.Tag = ""
        Me.Label309.Text = "To let us lower or stop your benefits before the hearing, check below:"
        Me.Label309.Top = 2.875!
        Me.Label309.Width = 4.166667!
        '
        'Label23
        '
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.0!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Yes, lower or stop:"
        Me.Label23.Top = 3.041667!
        Me.Label23.Width = 1.125!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.333333!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Cash Aid"
        Me.Label8.Top = 3.041667!
        Me.Label8.Width = 0.5833333!
        '
        'Label27
        '
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 2.166667!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Food Stamps"
        Me.Label27.Top = 3.041667!
        Me.Label27.Width = 0.8333333!
        '
        'Label29
        '
        Me.Label29.Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 3.25!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Child Care"
        Me.Label29.Top = 3.041667!
        Me.Label29.Width = 0.6666667!
        '
        'Label30
        '
        Me.Label30.Height = 0.1666667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.0!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = "While You Wait for a Hearing Decision for:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label30.Top = 3.333333!
        Me.Label30.Width = 4.166667!
        '
        'Label31
        '
        Me.Label31.Height = 0.1666667!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.0!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoration" &
    ": underline"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Welfare to Work:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label31.Top = 3.5!
        Me.Label31.Width = 4.166667!
        '
        'Label32
        '
        Me.Label32.Height = 0.1666667!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.0!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "You do not have to take part in the activities."
        Me.Label32.Top = 3.75!
        Me.Label32.Width = 4.0!
        '
        'Label33
        '
        Me.Label33.Height = 0.3333333!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.1666667!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label33.Tag = ""
        Me.Label33.Text = "To get those supportive services, you must go to the activity the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "county told you to " &
    "attend." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label33.Top = 5.166667!
        Me.Label33.Width = 3.791667!
        '
        'Label311
        '
        Me.Label311.Height = 0.5!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 0.1666667!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label311.Tag = ""
        Me.Label311.Text = "If the amount of supportive services the county pays while you wait for a hearing " &
    "decision is not enough to allow you to participate, you can stop going to the ac" &
    "tivity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label311.Top = 5.5!
        Me.Label311.Width = 3.791667!
        '
        'Label9
        '
        Me.Label9.Height = 0.3333333!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.0!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label9.Tag = ""
        Me.Label9.Text = "*"
        Me.Label9.Top = 5.166667!
        Me.Label9.Width = 0.1666667!
        '
        'Label10
        '
        Me.Label10.Height = 0.5!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label10.Tag = ""
        Me.Label10.Text = "*"
        Me.Label10.Top = 5.5!
        Me.Label10.Width = 0.1666667!
        '
        'Label11
        '
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.0!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoration" &
    ": underline"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Cal-Learn:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label11.Top = 6.083333!
        Me.Label11.Width = 4.166667!
        '
        'Label38
        '
        Me.Label38.Height = 0.3333333!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.1666667!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label38.Tag = ""
        Me.Label38.Text = "You cannot participate in the Cal-Learn Program if we told you we cannot serve you" &
    "."
        Me.Label38.Top = 6.25!
        Me.Label38.Width = 3.583333!
        '
        'Label12
        '
        Me.Label12.Height = 0.3333333!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.1666667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "We will only pay for Cal-Learn supportive services for an approved activity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label12.Top = 6.583333!
        Me.Label12.Width = 3.583333!
    End Sub

End Class
