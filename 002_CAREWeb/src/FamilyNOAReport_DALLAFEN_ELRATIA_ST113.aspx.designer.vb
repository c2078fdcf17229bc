Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIA_ST113))
        Me.Label279.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;"& _ 
    " text-align: left"
        Me.Label279.Tag = ""
        Me.Label279.Text = "        Your CalWORKs activity has ended and you are not eligible for child ca"& _ 
    "re at this time."
        Me.Label279.Top = 5.875!
        Me.Label279.Width = 3.65625!
        '
        'Label281
        '
        Me.Label281.Height = 0.15625!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 0.04166667!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;"& _ 
    " text-align: left"
        Me.Label281.Tag = ""
        Me.Label281.Text = "        You did not give the following information we asked for: "
        Me.Label281.Top = 6.208333!
        Me.Label281.Width = 3.708333!
        '
        'Label283
        '
        Me.Label283.Height = 0.1666667!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 0.04166667!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;"& _ 
    " text-align: left"
        Me.Label283.Tag = ""
        Me.Label283.Text = "        You moved out of                                                                       county ."
        Me.Label283.Top = 6.708333!
        Me.Label283.Width = 3.479167!
        '
        'Label287
        '
        Me.Label287.Height = 0.1666667!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 0.04166667!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;"& _ 
    " text-align: left"
        Me.Label287.Tag = ""
        Me.Label287.Text = "        Your child                                                            "
        Me.Label287.Top = 7.125!
        Me.Label287.Width = 2.479167!
        '
        'Label291
        '
        Me.Label291.Height = 0.1666667!
        Me.Label291.HyperLink = Nothing
        Me.Label291.Left = 0.04166667!
        Me.Label291.Name = "Label291"
        Me.Label291.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;"& _ 
    " text-align: left"
        Me.Label291.Tag = ""
        Me.Label291.Text = "        Other "
        Me.Label291.Top = 8.322917!
        Me.Label291.Width = 0.625!
        '
        'Label293
        '
        Me.Label293.Height = 0.2083333!
        Me.Label293.HyperLink = Nothing
        Me.Label293.Left = 0.25!
        Me.Label293.Name = "Label293"
        Me.Label293.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"& _ 
    ""
        Me.Label293.Tag = ""
        Me.Label293.Text = "We are stopping your child care services."
        Me.Label293.Top = 4.020833!
        Me.Label293.Width = 3.416667!
        '
        'Label294
        '
        Me.Label294.Height = 0.5520833!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 0.04166667!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;"& _ 
    " text-align: left"
        Me.Label294.Tag = ""
        Me.Label294.Text = resources.GetString("Label294.Text")
        Me.Label294.Top = 5.25!
        Me.Label294.Width = 3.71875!
        '
        'Label296
        '
        Me.Label296.Height = 0.1666667!
        Me.Label296.HyperLink = Nothing
        Me.Label296.Left = 0.04166667!
        Me.Label296.Name = "Label296"
        Me.Label296.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;"& _ 
    " text-align: left"
        Me.Label296.Tag = ""
        Me.Label296.Text = "        You asked us to stop paying your child care provider."
        Me.Label296.Top = 6.916667!
        Me.Label296.Width = 3.708333!
        '
        'txtAgencyExtension
        '
        Me.txtAgencyExtension.DataField = "AgencyExtension"
        Me.txtAgencyExtension.Height = 0.1666667!
        Me.txtAgencyExtension.Left = 4.833333!
        Me.txtAgencyExtension.Name = "txtAgencyExtension"
        Me.txtAgencyExtension.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex"& _ 
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyExtension.Tag = ""
        Me.txtAgencyExtension.Text = "AgencyExtension"
        Me.txtAgencyExtension.Top = 1.541667!
        Me.txtAgencyExtension.Width = 0.625!
        '
        'Label297
        '
        Me.Label297.Height = 0.1666667!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 4!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;"& _ 
    " text-align: left"
        Me.Label297.Tag = ""
        Me.Label297.Text = "Extension"
        Me.Label297.Top = 1.541667!
        Me.Label297.Width = 0.75!
        '
        'Line278
        '
        Me.Line278.Height = 0!
        Me.Line278.Left = 4.791667!
        Me.Line278.LineWeight = 0!
        Me.Line278.Name = "Line278"
        Me.Line278.Tag = ""
        Me.Line278.Top = 1.708333!
        Me.Line278.Width = 2.666666!
        Me.Line278.X1 = 4.791667!
        Me.Line278.X2 = 7.458333!
        Me.Line278.Y1 = 1.708333!
        Me.Line278.Y2 = 1.708333!
        '
        'Line298
        '
        Me.Line298.Height = 0!
        Me.Line298.Left = 4.791667!
        Me.Line298.LineWeight = 0!
        Me.Line298.Name = "Line298"
        Me.Line298.Tag = ""
        Me.Line298.Top = 2.125!
        Me.Line298.Width = 2.666666!
        Me.Line298.X1 = 4.791667!
        Me.Line298.X2 = 7.458333!
        Me.Line298.Y1 = 2.125!
        Me.Line298.Y2 = 2.125!
        '
        'txtNoInformationDescription
        '
        Me.txtNoInformationDescription.DataField = "NoInformationDescription"
        Me.txtNoInformationDescription.Height = 0.3020833!
        Me.txtNoInformationDescription.Left = 0.04166667!
        Me.txtNoInformationDescription.Name = "txtNoInformationDescription"
        Me.txtNoInformationDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: "& _ 
    "8pt; font-weight: normal; text-align: left; text-decoration: underline"
        Me.txtNoInformationDescription.Tag = "Source=NoInformationDescription;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtNoInformationDescription.Text = "NoInformationDescription"
        Me.txtNoInformationDescription.Top = 6.364583!
        Me.txtNoInformationDescription.Width = 3.708333!
        '
        'txtCounty
        '
        Me.txtCounty.DataField = "County"
        Me.txtCounty.Height = 0.1666667!
        Me.txtCounty.Left = 1.15625!
        Me.txtCounty.Name = "txtCounty"
        Me.txtCounty.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: "& _ 
    "8pt; font-weight: normal; text-align: left"
        Me.txtCounty.Tag = "Source=County;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtCounty.Text = "County"
        Me.txtCounty.Top = 6.708333!
        Me.txtCounty.Width = 1.84375!
        '
        'txtOverAgeLimitChildName
        '
        Me.txtOverAgeLimitChildName.DataField = "OverAgeLimitChildName"
        Me.txtOverAgeLimitChildName.Height = 0.1666667!
        Me.txtOverAgeLimitChildName.Left = 0.7916667!
        Me.txtOverAgeLimitChildName.Name = "txtOverAgeLimitChildName"
        Me.txtOverAgeLimitChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:"& _ 
    " 8pt; font-weight: normal; text-align: left"
        Me.txtOverAgeLimitChildName.Tag = "Source=OverAgeLimitChildName;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtOverAgeLimitChildName.Text = "OverAgeLimitChildName"
        Me.txtOverAgeLimitChildName.Top = 7.125!
        Me.txtOverAgeLimitChildName.Width = 1.666667!
        '
        'txtOverAgeLimitChildAge
        '
        Me.txtOverAgeLimitChildAge.DataField = "OverAgeLimitChildAge"
        Me.txtOverAgeLimitChildAge.Height = 0.1666667!
        Me.txtOverAgeLimitChildAge.Left = 2.635417!
        Me.txtOverAgeLimitChildAge.Name = "txtOverAgeLimitChildAge"
        Me.txtOverAgeLimitChildAge.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:"& _ 
    " 8pt; font-weight: normal; text-align: left"
        Me.txtOverAgeLimitChildAge.Tag = "Source=OverAgeLimitChildAge;EnableMode=12;Edited=0;DataType=19;Clear=-1"
        Me.txtOverAgeLimitChildAge.Text = "OverAgeLimitChildAge"
        Me.txtOverAgeLimitChildAge.Top = 7.125!
        Me.txtOverAgeLimitChildAge.Width = 0.25!
        '
        'txtForwardedDate
        '
        Me.txtForwardedDate.DataField = "ForwardedDate"
        Me.txtForwardedDate.Height = 0.1666667!
        Me.txtForwardedDate.Left = 0.53125!
        Me.txtForwardedDate.Name = "txtForwardedDate"
        Me.txtForwardedDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: "& _ 
    "8pt; font-weight: normal; text-align: left"
        Me.txtForwardedDate.Tag = "Source=ForwardedDate;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtForwardedDate.Text = "ForwardedDate"
        Me.txtForwardedDate.Top = 7.78125!
        Me.txtForwardedDate.Width = 0.6770833!
        '
        'txtForwardedAgency
        '
        Me.txtForwardedAgency.DataField = "ForwardedAgency"
        Me.txtForwardedAgency.Height = 0.1666667!
        Me.txtForwardedAgency.Left = 0.4166667!
        Me.txtForwardedAgency.Name = "txtForwardedAgency"
        Me.txtForwardedAgency.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:"& _ 
    " 8pt; font-weight: normal; text-align: left"
        Me.txtForwardedAgency.Tag = "Source=ForwardedAgency;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtForwardedAgency.Text = "ForwardedAgency"
        Me.txtForwardedAgency.Top = 7.947917!
        Me.txtForwardedAgency.Width = 2.21875!
        '
        'txtAgencyPhoneNumber
        '
        Me.txtAgencyPhoneNumber.DataField = "AgencyPhoneNumber"
        Me.txtAgencyPhoneNumber.Height = 0.1666667!
        Me.txtAgencyPhoneNumber.Left = 0.7916667!
        Me.txtAgencyPhoneNumber.Name = "txtAgencyPhoneNumber"
        Me.txtAgencyPhoneNumber.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:"& _ 
    " 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyPhoneNumber.Tag = "Source=AgencyPhoneNumber;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtAgencyPhoneNumber.Text = "AgencyPhoneNumber"
        Me.txtAgencyPhoneNumber.Top = 8.114583!
        Me.txtAgencyPhoneNumber.Width = 0.9583333!
        '
        'txtOtherDescription
        '
        Me.txtOtherDescription.DataField = "OtherDescription"
        Me.txtOtherDescription.Height = 0.46875!
        Me.txtOtherDescription.Left = 0.5833333!
        Me.txtOtherDescription.Name = "txtOtherDescription"
        Me.txtOtherDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:"& _ 
    " 8pt; font-weight: normal; text-align: left; text-decoration: underline"
        Me.txtOtherDescription.Tag = "Source=OtherDescription;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtOtherDescription.Text = "OtherDescription"
        Me.txtOtherDescription.Top = 8.322917!
        Me.txtOtherDescription.Width = 3.166667!
        '
        'Label300
        '
        Me.Label300.Height = 0.1666667!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 0.04166667!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = "Effective"
        Me.Label300.Top = 7.78125!
        Me.Label300.Width = 0.4895833!
        '
        'Label301
        '
        Me.Label301.Height = 0.1666667!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 1.208333!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label301.Tag = ""
        Me.Label301.Text = "your case was forwarded to the following"
        Me.Label301.Top = 7.78125!
        Me.Label301.Width = 2.125!
        '
        'Label302
        '
        Me.Label302.Height = 0.1666667!
        Me.Label302.HyperLink = Nothing
        Me.Label302.Left = 0.04166667!
        Me.Label302.Name = "Label302"
        Me.Label302.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label302.Tag = ""
        Me.Label302.Text = "agency"
        Me.Label302.Top = 7.947917!
        Me.Label302.Width = 0.375!
        '
        'Label303
        '
        Me.Label303.Height = 0.1666667!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 0.04166667!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label303.Tag = ""
        Me.Label303.Text = "Phone number"
        Me.Label303.Top = 8.114583!
        Me.Label303.Width = 0.75!
        '
        'Label304
        '
        Me.Label304.Height = 0.1666667!
        Me.Label304.HyperLink = Nothing
        Me.Label304.Left = 2.5!
        Me.Label304.Name = "Label304"
        Me.Label304.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label304.Tag = ""
        Me.Label304.Text = "is"
        Me.Label304.Top = 7.125!
        Me.Label304.Width = 0.1354167!
        '
        'Label305
        '
        Me.Label305.Height = 0.1666667!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 2.885417!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label305.Tag = ""
        Me.Label305.Text = "or more"
        Me.Label305.Top = 7.125!
        Me.Label305.Width = 0.40625!
        '
        'Label306
        '
        Me.Label306.Height = 0.2916667!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.04166667!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; "& _ 
    "text-align: left"
        Me.Label306.Tag = ""
        Me.Label306.Text = "years old, which is over the age we can pay for and he/she is not disabled or und"& _ 
    "er court supervision."
        Me.Label306.Top = 7.291667!
        Me.Label306.Width = 3.489583!
        '
        'Line324
        '
        Me.Line324.Height = 0!
        Me.Line324.Left = 0.4583333!
        Me.Line324.LineWeight = 0!
        Me.Line324.Name = "Line324"
        Me.Line324.Tag = ""
        Me.Line324.Top = 3.989583!
        Me.Line324.Width = 0.9583337!
        Me.Line324.X1 = 0.4583333!
        Me.Line324.X2 = 1.416667!
        Me.Line324.Y1 = 3.989583!
        Me.Line324.Y2 = 3.989583!
        '
        'Line326
        '
        Me.Line326.Height = 0!
        Me.Line326.Left = 1.15625!
        Me.Line326.LineWeight = 0!
        Me.Line326.Name = "Line326"
        Me.Line326.Tag = ""
        Me.Line326.Top = 6.875!
        Me.Line326.Width = 1.84375!
        Me.Line326.X1 = 1.15625!
        Me.Line326.X2 = 3!
        Me.Line326.Y1 = 6.875!
        Me.Line326.Y2 = 6.875!
        '
        'Line327
        '
        Me.Line327.Height = 0!
        Me.Line327.Left = 0.7916667!
        Me.Line327.LineWeight = 0!
        Me.Line327.Name = "Line327"
        Me.Line327.Tag = ""
        Me.Line327.Top = 7.291667!
        Me.Line327.Width = 1.6875!
        Me.Line327.X1 = 0.7916667!
        Me.Line327.X2 = 2.479167!
        Me.Line327.Y1 = 7.291667!
        Me.Line327.Y2 = 7.291667!
        '
        'Line328
        '
        Me.Line328.Height = 0!
        Me.Line328.Left = 2.645833!
        Me.Line328.LineWeight = 0!
        Me.Line328.Name = "Line328"
        Me.Line328.Tag = ""
        Me.Line328.Top = 7.291667!
        Me.Line328.Width = 0.25!
        Me.Line328.X1 = 2.645833!
        Me.Line328.X2 = 2.895833!
        Me.Line328.Y1 = 7.291667!
        Me.Line328.Y2 = 7.291667!
        '
        'Line329
        '
        Me.Line329.Height = 0!
        Me.Line329.Left = 0.5416667!
        Me.Line329.LineWeight = 0!
        Me.Line329.Name = "Line329"
        Me.Line329.Tag = ""
        Me.Line329.Top = 7.958333!
        Me.Line329.Width = 0.6666663!
        Me.Line329.X1 = 0.5416667!
        Me.Line329.X2 = 1.208333!
        Me.Line329.Y1 = 7.958333!
        Me.Line329.Y2 = 7.958333!
        '
        'Line330
        '
        Me.Line330.Height = 0!
        Me.Line330.Left = 0.40625!
        Me.Line330.LineWeight = 0!
        Me.Line330.Name = "Line330"
        Me.Line330.Tag = ""
        Me.Line330.Top = 8.114583!
        Me.Line330.Width = 2.291667!
        Me.Line330.X1 = 0.40625!
        Me.Line330.X2 = 2.697917!
        Me.Line330.Y1 = 8.114583!
        Me.Line330.Y2 = 8.114583!
        '
        'Line331
        '
        Me.Line331.Height = 0!
        Me.Line331.Left = 0.78125!
        Me.Line331.LineWeight = 0!
        Me.Line331.Name = "Line331"
        Me.Line331.Tag = ""
        Me.Line331.Top = 8.28125!
        Me.Line331.Width = 1.010417!
        Me.Line331.X1 = 0.78125!
        Me.Line331.X2 = 1.791667!
        Me.Line331.Y1 = 8.28125!
        Me.Line331.Y2 = 8.28125!
        '
        'Label264
        '
        Me.Label264.Height = 0.2083333!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 0.04166667!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"& _ 
    ""
        Me.Label264.Tag = ""
        Me.Label264.Text = "(ADDRESSEE)"
        Me.Label264.Top = 1.833333!
        Me.Label264.Width = 1.083333!
        '
        'Line265
        '
        Me.Line265.Height = 0.208334!
        Me.Line265.Left = 0.08333334!
        Me.Line265.LineWeight = 0!
        Me.Line265.Name = "Line265"
        Me.Line265.Tag = ""
        Me.Line265.Top = 2.208333!
        Me.Line265.Width = 0!
        Me.Line265.X1 = 0.08333334!
        Me.Line265.X2 = 0.08333334!
        Me.Line265.Y1 = 2.208333!
        Me.Line265.Y2 = 2.416667!
        '
        'Line266
        '
        Me.Line266.Height = 0!
        Me.Line266.Left = 0.08333334!
        Me.Line266.LineWeight = 0!
        Me.Line266.Name = "Line266"
        Me.Line266.Tag = ""
        Me.Line266.Top = 2.208333!
        Me.Line266.Width = 0.2916667!
        Me.Line266.X1 = 0.08333334!
        Me.Line266.X2 = 0.375!
        Me.Line266.Y1 = 2.208333!
        Me.Line266.Y2 = 2.208333!
        '
        'Line267
        '
        Me.Line267.Height = 0.208333!
        Me.Line267.Left = 0.08333334!
        Me.Line267.LineWeight = 0!
        Me.Line267.Name = "Line267"
        Me.Line267.Tag = ""
        Me.Line267.Top = 2.666667!
        Me.Line267.Width = 0!
        Me.Line267.X1 = 0.08333334!
        Me.Line267.X2 = 0.08333334!
        Me.Line267.Y1 = 2.666667!
        Me.Line267.Y2 = 2.875!
        '
        'Line268
        '
        Me.Line268.Height = 0!
        Me.Line268.Left = 0.08333334!
        Me.Line268.LineWeight = 0!
        Me.Line268.Name = "Line268"
        Me.Line268.Tag = ""
        Me.Line268.Top = 2.875!
        Me.Line268.Width = 0.2916667!
        Me.Line268.X1 = 0.08333334!
        Me.Line268.X2 = 0.375!
        Me.Line268.Y1 = 2.875!
        Me.Line268.Y2 = 2.875!
        '
        'Line269
        '
        Me.Line269.Height = 0.208333!
        Me.Line269.Left = 3.083333!
        Me.Line269.LineWeight = 0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 2.666667!
        Me.Line269.Width = 0!
        Me.Line269.X1 = 3.083333!
        Me.Line269.X2 = 3.083333!
        Me.Line269.Y1 = 2.666667!
        Me.Line269.Y2 = 2.875!
        '
        'Line270
        '
        Me.Line270.Height = 0!
        Me.Line270.Left = 2.791667!
        Me.Line270.LineWeight = 0!
        Me.Line270.Name = "Line270"
        Me.Line270.Tag = ""
        Me.Line270.Top = 2.875!
        Me.Line270.Width = 0.291666!
        Me.Line270.X1 = 2.791667!
        Me.Line270.X2 = 3.083333!
        Me.Line270.Y1 = 2.875!
        Me.Line270.Y2 = 2.875!
        '
        'Line271
        '
        Me.Line271.Height = 0.208334!
        Me.Line271.Left = 3.083333!
        Me.Line271.LineWeight = 0!
        Me.Line271.Name = "Line271"
        Me.Line271.Tag = ""
        Me.Line271.Top = 2.208333!
        Me.Line271.Width = 0!
        Me.Line271.X1 = 3.083333!
        Me.Line271.X2 = 3.083333!
        Me.Line271.Y1 = 2.208333!
        Me.Line271.Y2 = 2.416667!
        '
        'Line272
        '
        Me.Line272.Height = 0!
        Me.Line272.Left = 2.791667!
        Me.Line272.LineWeight = 0!
        Me.Line272.Name = "Line272"
        Me.Line272.Tag = ""
        Me.Line272.Top = 2.208333!
        Me.Line272.Width = 0.291666!
        Me.Line272.X1 = 2.791667!
        Me.Line272.X2 = 3.083333!
        Me.Line272.Y1 = 2.208333!
        Me.Line272.Y2 = 2.208333!
        '
        'Text281
        '
        Me.Text281.DataField = "FamilyName"
        Me.Text281.Height = 0.1666667!
        Me.Text281.Left = 0.2083333!
        Me.Text281.Name = "Text281"
        Me.Text281.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text281.Tag = ""
        Me.Text281.Text = "FamilyName"
        Me.Text281.Top = 2.25!
        Me.Text281.Width = 2.833333!
        '
        'Text282
        '
        Me.Text282.DataField = "StreetAddress"
        Me.Text282.Height = 0.1666667!
        Me.Text282.Left = 0.2083333!
        Me.Text282.Name = "Text282"
        Me.Text282.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text282.Tag = ""
        Me.Text282.Text = "StreetAddress"
        Me.Text282.Top = 2.458333!
        Me.Text282.Width = 2.833333!
        '
        'Text283
        '
        Me.Text283.DataField = "CityStateZip"
        Me.Text283.Height = 0.1666667!
        Me.Text283.Left = 0.2083333!
        Me.Text283.Name = "Text283"
        Me.Text283.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text283.Tag = ""
        Me.Text283.Text = "=([CityState]) & "" "" & (FormatField([ZipCode],""ZipCode""))"
        Me.Text283.Top = 2.666667!
        Me.Text283.Width = 2.833333!
        '
        'Comments
        '
        Me.Comments.DataField = "Comments"
        Me.Comments.Height = 2.5!
        Me.Comments.Left = 4.25!
        Me.Comments.Name = "Comments"
        Me.Comments.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:"& _ 
    " normal; text-align: left"
        Me.Comments.Tag = ""
        Me.Comments.Text = "Comments"
        Me.Comments.Top = 6.833333!
        Me.Comments.Width = 3.458333!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "WelfareToWorkSanctioned"
        Me.CheckBox10.Height = 0.125!
        Me.CheckBox10.Left = 0.0625!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = ""
        Me.CheckBox10.Top = 4.62!
        Me.CheckBox10.Width = 0.17!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "ChangeProvider"
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 0.0625!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = ""
        Me.CheckBox12.Top = 5.25!
        Me.CheckBox12.Width = 0.1806!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "CalWORKsEnded"
        Me.CheckBox16.Height = 0.1667!
        Me.CheckBox16.Left = 0.0625!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = ""
        Me.CheckBox16.Top = 5.87!
        Me.CheckBox16.Width = 0.1806!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "NoInformation"
        Me.CheckBox17.Height = 0.1667!
        Me.CheckBox17.Left = 0.0625!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = ""
        Me.CheckBox17.Top = 6.2!
        Me.CheckBox17.Width = 0.1806!
        '
        'CheckBox18
        '
        Me.CheckBox18.DataField = "Moved"
        Me.CheckBox18.Height = 0.1667!
        Me.CheckBox18.Left = 0.0625!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = ""
        Me.CheckBox18.Top = 6.7!
        Me.CheckBox18.Width = 0.1806!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "StopPayment"
        Me.CheckBox15.Height = 0.1667!
        Me.CheckBox15.Left = 0.0625!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = ""
        Me.CheckBox15.Top = 6.92!
        Me.CheckBox15.Width = 0.1806!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "OverAgeLimit"
        Me.CheckBox14.Height = 0.1667!
        Me.CheckBox14.Left = 0.0625!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = ""
        Me.CheckBox14.Top = 7.13!
        Me.CheckBox14.Width = 0.1806!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "RequestAnotherAgency"
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 0.0625!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = ""
        Me.CheckBox13.Top = 7.64!
        Me.CheckBox13.Width = 0.1806!
        '
        'CheckBox19
        '
        Me.CheckBox19.DataField = "Other"
        Me.CheckBox19.Height = 0.1667!
        Me.CheckBox19.Left = 0.0625!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = ""
        Me.CheckBox19.Top = 8.32!
        Me.CheckBox19.Width = 0.1806!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label37})
        Me.GroupHeader1.Height = 0.3333333!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label0
        '
        Me.Label0.Height = 0.3333333!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.0833!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 20pt; font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "NOTICE OF ACTION"
        Me.Label0.Top = 0!
        Me.Label0.Width = 2.833333!
        '
        'Label37
        '
        Me.Label37.Height = 0.2083!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 4.25!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"& _ 
    ""
        Me.Label37.Tag = ""
        Me.Label37.Text = "CALWORKS STAGE 1 CHILD CARE"
        Me.Label37.Top = 0.0833!
        Me.Label37.Width = 3.2083!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.CanGrow = false
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label109, Me.Label55, Me.Label50, Me.Label48, Me.Label7, Me.Label1, Me.Box11, Me.Label3, Me.Label5, Me.Label9, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label11, Me.Label309, Me.Label23, Me.Label13, Me.Label27, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label311, Me.Label15, Me.Label24, Me.Label25, Me.Label38, Me.Label26, Me.Label28, Me.Label41, Me.Label35, Me.Label312, Me.Label45, Me.Label313, Me.Label49, Me.Label52, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label72, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Label78, Me.Label79, Me.Label82, Me.Line83, Me.Label85, Me.Label87, Me.Label89, Me.Label91, Me.Line92, Me.Label93, Me.Line94, Me.Line95, Me.Line96, Me.Line97, Me.Line98, Me.Line99, Me.Label102, Me.Label104, Me.Label105, Me.Line106, Me.Line107, Me.Label110, Me.Line111, Me.Line112, Me.Line113, Me.Line114, Me.Line115, Me.Line116, Me.Line117, Me.Line118, Me.Line119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label131, Me.Label132, Me.Line133, Me.Line134, Me.Line135, Me.Line136, Me.Label137, Me.Label138, Me.Label139, Me.Label140, Me.Label141, Me.Line142, Me.txtHearingAddress1, Me.txtHearingAddress2, Me.txtHearingCityStateZipCode, Me.txtLocalLegalAidAddress1, Me.txtLocalLegalAidAddress, Me.txtLocalLegalAidCityStateZipCode, Me.Label314, Me.Label36, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9})
        Me.GroupFooter1.Height = 10.16667!
        Me.GroupFooter1.KeepTogether = true
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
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
        Me.Label55.Left = 0!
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
        Me.Label50.Left = 0!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label50.Tag = ""
        Me.Label50.Text = "                             Your welfare office will give you information when you ask for it."
        Me.Label50.Top = 8.666667!
        Me.Label50.Width = 3.958333!
        '
        'Label48
        '
        Me.Label48.Height = 0.75!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0!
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
        'Label1
        '
        Me.Label1.Height = 0.25!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.04166668!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "YOUR HEARING RIGHTS"
        Me.Label1.Top = 0.04166668!
        Me.Label1.Width = 2.458333!
        '
        'Box11
        '
        Me.Box11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Height = 1!
        Me.Box11.Left = 0!
        Me.Box11.Name = "Box11"
        Me.Box11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box11.Tag = ""
        Me.Box11.Top = 0!
        Me.Box11.Width = 4.166667!
        '
        'Label3
        '
        Me.Label3.Height = 0.3333333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "If you ask for a hearing before an action on Cash Aid,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Medi-Cal, Food Stamps, or Child Care takes place:"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label3.Top = 1.083333!
        Me.Label3.Width = 4.166667!
        '
        'Label5
        '
        Me.Label5.Height = 0.3333333!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.1666667!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Your Cash Aid or Medi-Cal will stay the same while you wait for a hearing."
        Me.Label5.Top = 1.416667!
        Me.Label5.Width = 3.5!
        '
        'Label9
        '
        Me.Label9.Height = 0.3333333!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.1666667!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Your Child Care Services may stay the same while you wait for a hearing."
        Me.Label9.Top = 1.75!
        Me.Label9.Width = 3.5!
        '
        'Label17
        '
        Me.Label17.Height = 0.3333333!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.1666667!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Your Food Stamps will stay the same until the hearing or the end of your certification period, whichever is earlier."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label17.Top = 2.083333!
        Me.Label17.Width = 3.5!
        '
        'Label18
        '
        Me.Label18.Height = 0.3333333!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0!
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
        Me.Label19.Left = 0!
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
        Me.Label20.Left = 0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label20.Tag = ""
        Me.Label20.Text = "*"
        Me.Label20.Top = 2.083333!
        Me.Label20.Width = 0.1666667!
        '
        'Label11
        '
        Me.Label11.Height = 0.3333333!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "If the hearing decision says we are right, you will owe us for any"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"extra Cash Aid, Food Stamps or Child Care Services you got."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label11.Top = 2.541667!
        Me.Label11.Width = 3.875!
        '
        'Label309
        '
        Me.Label309.Height = 0.1666667!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label309.Tag = ""
        Me.Label309.Text = "To let us lower or stop your benefits before the hearing, check below:"
    End Sub
End Class
