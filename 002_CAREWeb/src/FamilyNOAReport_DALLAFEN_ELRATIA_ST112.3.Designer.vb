Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIA_ST112))
        Me.Label393.Top = 6.229!
        Me.Label393.Width = 0.4166665!
        '
        'CheckBox34
        '
        Me.CheckBox34.DataField = "LicensedFamilyChildCare1"
        Me.CheckBox34.Height = 0.125!
        Me.CheckBox34.Left = 5.8038!
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Style = ""
        Me.CheckBox34.Text = ""
        Me.CheckBox34.Top = 5.374884!
        Me.CheckBox34.Width = 0.125!
        '
        'Label361
        '
        Me.Label361.Height = 0.2083333!
        Me.Label361.HyperLink = Nothing
        Me.Label361.Left = 4.500417!
        Me.Label361.Name = "Label361"
        Me.Label361.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label361.Tag = ""
        Me.Label361.Text = "$"
        Me.Label361.Top = 6.395667!
        Me.Label361.Width = 0.125!
        '
        'Label80
        '
        Me.Label80.Height = 0.1666667!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 5.99!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label80.Tag = ""
        Me.Label80.Text = "Licensed Family Child Care"
        Me.Label80.Top = 5.354!
        Me.Label80.Width = 1.427083!
        '
        'CheckBox26
        '
        Me.CheckBox26.DataField = "Weeks2"
        Me.CheckBox26.Height = 0.125!
        Me.CheckBox26.Left = 6.358002!
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Style = ""
        Me.CheckBox26.Text = ""
        Me.CheckBox26.Top = 6.250784!
        Me.CheckBox26.Width = 0.125!
        '
        'Label343
        '
        Me.Label343.Height = 0.2083333!
        Me.Label343.HyperLink = Nothing
        Me.Label343.Left = 4.500417!
        Me.Label343.Name = "Label343"
        Me.Label343.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label343.Tag = ""
        Me.Label343.Text = "$"
        Me.Label343.Top = 4.187334!
        Me.Label343.Width = 0.125!
        '
        'txtProviderZipCode2
        '
        Me.txtProviderZipCode2.DataField = "FormattedProviderZipCode2"
        Me.txtProviderZipCode2.Height = 0.1354167!
        Me.txtProviderZipCode2.Left = 7.062917!
        Me.txtProviderZipCode2.Name = "txtProviderZipCode2"
        Me.txtProviderZipCode2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtProviderZipCode2.Tag = ""
        Me.txtProviderZipCode2.Text = "=FormatField([ProviderZipCode2],""ZipCode"")"
        Me.txtProviderZipCode2.Top = 7.01025!
        Me.txtProviderZipCode2.Width = 0.8229167!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "LessThan30Days"
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 0.02!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = ""
        Me.CheckBox12.Top = 6.68!
        Me.CheckBox12.Width = 0.1806!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 5.58375!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "hours"
        Me.Label14.Top = 4.395667!
        Me.Label14.Width = 0.34375!
        '
        'CheckBox27
        '
        Me.CheckBox27.DataField = "Months2"
        Me.CheckBox27.Height = 0.125!
        Me.CheckBox27.Left = 6.858002!
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Style = ""
        Me.CheckBox27.Text = ""
        Me.CheckBox27.Top = 6.250083!
        Me.CheckBox27.Width = 0.125!
        '
        'Label365
        '
        Me.Label365.Height = 0.1875!
        Me.Label365.HyperLink = Nothing
        Me.Label365.Left = 4.000417!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label365.Tag = ""
        Me.Label365.Text = "City:"
        Me.Label365.Top = 6.999834!
        Me.Label365.Width = 0.875!
        '
        'txtChildName1
        '
        Me.txtChildName1.DataField = "ChildName1"
        Me.txtChildName1.Height = 0.1354167!
        Me.txtChildName1.Left = 4.70875!
        Me.txtChildName1.Name = "txtChildName1"
        Me.txtChildName1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtChildName1.Tag = ""
        Me.txtChildName1.Text = "ChildName1"
        Me.txtChildName1.Top = 3.999834!
        Me.txtChildName1.Width = 3.166667!
        '
        'Line59
        '
        Me.Line59.Height = 0!
        Me.Line59.Left = 5.74!
        Me.Line59.LineWeight = 0!
        Me.Line59.Name = "Line59"
        Me.Line59.Tag = ""
        Me.Line59.Top = 4.729!
        Me.Line59.Width = 0.96875!
        Me.Line59.X1 = 5.74!
        Me.Line59.X2 = 6.70875!
        Me.Line59.Y1 = 4.729!
        Me.Line59.Y2 = 4.729!
        '
        'txtChildName2
        '
        Me.txtChildName2.DataField = "ChildName2"
        Me.txtChildName2.Height = 0.1354167!
        Me.txtChildName2.Left = 4.70875!
        Me.txtChildName2.Name = "txtChildName2"
        Me.txtChildName2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtChildName2.Tag = ""
        Me.txtChildName2.Text = "ChildName2"
        Me.txtChildName2.Top = 5.833167!
        Me.txtChildName2.Width = 3.166667!
        '
        'Line73
        '
        Me.Line73.Height = 0!
        Me.Line73.Left = 4.917084!
        Me.Line73.LineWeight = 0!
        Me.Line73.Name = "Line73"
        Me.Line73.Tag = ""
        Me.Line73.Top = 5.145667!
        Me.Line73.Width = 3.0!
        Me.Line73.X1 = 4.917084!
        Me.Line73.X2 = 7.917084!
        Me.Line73.Y1 = 5.145667!
        Me.Line73.Y2 = 5.145667!
        '
        'txtRateTotal2
        '
        Me.txtRateTotal2.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtRateTotal2.DataField = "Rate2"
        Me.txtRateTotal2.Height = 0.15625!
        Me.txtRateTotal2.Left = 4.70875!
        Me.txtRateTotal2.Name = "txtRateTotal2"
        Me.txtRateTotal2.OutputFormat = resources.GetString("txtRateTotal2.OutputFormat")
        Me.txtRateTotal2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtRateTotal2.Tag = ""
        Me.txtRateTotal2.Text = "Rate2"
        Me.txtRateTotal2.Top = 6.395667!
        Me.txtRateTotal2.Width = 0.7083333!
        '
        'txtRateTotal1
        '
        Me.txtRateTotal1.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtRateTotal1.DataField = "Rate1"
        Me.txtRateTotal1.Height = 0.15625!
        Me.txtRateTotal1.Left = 4.70875!
        Me.txtRateTotal1.Name = "txtRateTotal1"
        Me.txtRateTotal1.OutputFormat = resources.GetString("txtRateTotal1.OutputFormat")
        Me.txtRateTotal1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtRateTotal1.Tag = ""
        Me.txtRateTotal1.Text = "Rate1"
        Me.txtRateTotal1.Top = 4.562334!
        Me.txtRateTotal1.Width = 0.7083333!
        '
        'Line55
        '
        Me.Line55.Height = 0!
        Me.Line55.Left = 4.667084!
        Me.Line55.LineWeight = 0!
        Me.Line55.Name = "Line55"
        Me.Line55.Tag = ""
        Me.Line55.Top = 4.145667!
        Me.Line55.Width = 3.25!
        Me.Line55.X1 = 4.667084!
        Me.Line55.X2 = 7.917084!
        Me.Line55.Y1 = 4.145667!
        Me.Line55.Y2 = 4.145667!
        '
        'Label370
        '
        Me.Label370.Height = 0.2083333!
        Me.Label370.HyperLink = Nothing
        Me.Label370.Left = 6.781667!
        Me.Label370.Name = "Label370"
        Me.Label370.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label370.Tag = ""
        Me.Label370.Text = "Zip:"
        Me.Label370.Top = 6.989417!
        Me.Label370.Width = 0.25!
        '
        'Label349
        '
        Me.Label349.Height = 0.1666667!
        Me.Label349.HyperLink = Nothing
        Me.Label349.Left = 5.24!
        Me.Label349.Name = "Label349"
        Me.Label349.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label349.Tag = ""
        Me.Label349.Text = "Licensed"
        Me.Label349.Top = 5.354!
        Me.Label349.Width = 0.5104166!
        '
        'txtProviderName2
        '
        Me.txtProviderName2.DataField = "ProviderName2"
        Me.txtProviderName2.Height = 0.1354167!
        Me.txtProviderName2.Left = 4.917084!
        Me.txtProviderName2.Name = "txtProviderName2"
        Me.txtProviderName2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderName2.Tag = ""
        Me.txtProviderName2.Text = "ProviderName2"
        Me.txtProviderName2.Top = 6.645667!
        Me.txtProviderName2.Width = 2.979167!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 6.08375!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "days"
        Me.Label16.Top = 4.395667!
        Me.Label16.Width = 0.3020835!
        '
        'txtProviderTypeCode1
        '
        Me.txtProviderTypeCode1.DataField = "ProviderTypeCode1"
        Me.txtProviderTypeCode1.Height = 0.1666667!
        Me.txtProviderTypeCode1.Left = 7.08375!
        Me.txtProviderTypeCode1.Name = "txtProviderTypeCode1"
        Me.txtProviderTypeCode1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtProviderTypeCode1.Tag = ""
        Me.txtProviderTypeCode1.Text = "ProviderTypeCode1"
        Me.txtProviderTypeCode1.Top = 5.520667!
        Me.txtProviderTypeCode1.Visible = False
        Me.txtProviderTypeCode1.Width = 0.3333335!
        '
        'Line367
        '
        Me.Line367.Height = 0!
        Me.Line367.Left = 4.917084!
        Me.Line367.LineWeight = 0!
        Me.Line367.Name = "Line367"
        Me.Line367.Tag = ""
        Me.Line367.Top = 6.7915!
        Me.Line367.Width = 3.0!
        Me.Line367.X1 = 4.917084!
        Me.Line367.X2 = 7.917084!
        Me.Line367.Y1 = 6.7915!
        Me.Line367.Y2 = 6.7915!
        '
        'CheckBox25
        '
        Me.CheckBox25.DataField = "Days2"
        Me.CheckBox25.Height = 0.125!
        Me.CheckBox25.Left = 5.938!
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Style = ""
        Me.CheckBox25.Text = ""
        Me.CheckBox25.Top = 6.250784!
        Me.CheckBox25.Width = 0.125!
        '
        'CheckBox36
        '
        Me.CheckBox36.DataField = "LicenseExempt2"
        Me.CheckBox36.Height = 0.125!
        Me.CheckBox36.Left = 5.043!
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Style = ""
        Me.CheckBox36.Text = ""
        Me.CheckBox36.Top = 7.385083!
        Me.CheckBox36.Width = 0.125!
        '
        'Label389
        '
        Me.Label389.Height = 0.1666667!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 5.58375!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label389.Tag = ""
        Me.Label389.Text = "hours"
        Me.Label389.Top = 6.229!
        Me.Label389.Width = 0.34375!
        '
        'CheckBox33
        '
        Me.CheckBox33.DataField = "LicensedCenter1"
        Me.CheckBox33.Height = 0.125!
        Me.CheckBox33.Left = 5.0438!
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Style = ""
        Me.CheckBox33.Text = ""
        Me.CheckBox33.Top = 5.374884!
        Me.CheckBox33.Width = 0.125!
        '
        'CheckBox23
        '
        Me.CheckBox23.DataField = "Months1"
        Me.CheckBox23.Height = 0.125!
        Me.CheckBox23.Left = 6.85!
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Style = ""
        Me.CheckBox23.Text = ""
        Me.CheckBox23.Top = 4.416484!
        Me.CheckBox23.Width = 0.125!
        '
        'txtProviderStreetAddress2
        '
        Me.txtProviderStreetAddress2.DataField = "ProviderStreetAddress2"
        Me.txtProviderStreetAddress2.Height = 0.1354167!
        Me.txtProviderStreetAddress2.Left = 4.917084!
        Me.txtProviderStreetAddress2.Name = "txtProviderStreetAddress2"
        Me.txtProviderStreetAddress2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderStreetAddress2.Tag = ""
        Me.txtProviderStreetAddress2.Text = "ProviderStreetAddress2"
        Me.txtProviderStreetAddress2.Top = 6.833167!
        Me.txtProviderStreetAddress2.Width = 2.979167!
        '
        'Label346
        '
        Me.Label346.Height = 0.1875!
        Me.Label346.HyperLink = Nothing
        Me.Label346.Left = 4.000417!
        Me.Label346.Name = "Label346"
        Me.Label346.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label346.Tag = ""
        Me.Label346.Text = "Provider Name:"
        Me.Label346.Top = 4.7915!
        Me.Label346.Width = 0.9166667!
        '
        'txtProviderAddress1
        '
        Me.txtProviderAddress1.DataField = "ProviderStreetAddress1"
        Me.txtProviderAddress1.Height = 0.1354167!
        Me.txtProviderAddress1.Left = 4.917084!
        Me.txtProviderAddress1.Name = "txtProviderAddress1"
        Me.txtProviderAddress1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderAddress1.Tag = ""
        Me.txtProviderAddress1.Text = "ProviderStreetAddress1"
        Me.txtProviderAddress1.Top = 4.999834!
        Me.txtProviderAddress1.Width = 2.979167!
        '
        'CheckBox22
        '
        Me.CheckBox22.DataField = "Weeks1"
        Me.CheckBox22.Height = 0.125!
        Me.CheckBox22.Left = 6.35!
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Style = ""
        Me.CheckBox22.Text = ""
        Me.CheckBox22.Top = 4.417183!
        Me.CheckBox22.Width = 0.125!
        '
        'Label391
        '
        Me.Label391.Height = 0.1666667!
        Me.Label391.HyperLink = Nothing
        Me.Label391.Left = 6.08375!
        Me.Label391.Name = "Label391"
        Me.Label391.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label391.Tag = ""
        Me.Label391.Text = "days"
        Me.Label391.Top = 6.229!
        Me.Label391.Width = 0.3020835!
        '
        'Label377
        '
        Me.Label377.Height = 0.1666667!
        Me.Label377.HyperLink = Nothing
        Me.Label377.Left = 5.24!
        Me.Label377.Name = "Label377"
        Me.Label377.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label377.Tag = ""
        Me.Label377.Text = "License Exempt"
        Me.Label377.Top = 7.374834!
        Me.Label377.Width = 0.8541667!
        '
        'txtRate1
        '
        Me.txtRate1.DataField = "Rate1"
        Me.txtRate1.Height = 0.15625!
        Me.txtRate1.Left = 4.70875!
        Me.txtRate1.Name = "txtRate1"
        Me.txtRate1.OutputFormat = resources.GetString("txtRate1.OutputFormat")
        Me.txtRate1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtRate1.Tag = ""
        Me.txtRate1.Text = Nothing
        Me.txtRate1.Top = 4.187334!
        Me.txtRate1.Width = 0.7083333!
        '
        'Label344
        '
        Me.Label344.Height = 0.1979167!
        Me.Label344.HyperLink = Nothing
        Me.Label344.Left = 4.167084!
        Me.Label344.Name = "Label344"
        Me.Label344.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label344.Tag = ""
        Me.Label344.Text = "X"
        Me.Label344.Top = 4.395667!
        Me.Label344.Width = 0.1666665!
        '
        'txtRateUnits1
        '
        Me.txtRateUnits1.DataField = "X1"
        Me.txtRateUnits1.Height = 0.15625!
        Me.txtRateUnits1.Left = 4.70875!
        Me.txtRateUnits1.Name = "txtRateUnits1"
        Me.txtRateUnits1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtRateUnits1.Tag = ""
        Me.txtRateUnits1.Text = "X1"
        Me.txtRateUnits1.Top = 4.374834!
        Me.txtRateUnits1.Width = 0.7083333!
        '
        'Line58
        '
        Me.Line58.Height = 0!
        Me.Line58.Left = 4.667084!
        Me.Line58.LineWeight = 0!
        Me.Line58.Name = "Line58"
        Me.Line58.Tag = ""
        Me.Line58.Top = 4.729!
        Me.Line58.Width = 0.770833!
        Me.Line58.X1 = 4.667084!
        Me.Line58.X2 = 5.437917!
        Me.Line58.Y1 = 4.729!
        Me.Line58.Y2 = 4.729!
        '
        'CheckBox20
        '
        Me.CheckBox20.DataField = "Hours1"
        Me.CheckBox20.Height = 0.125!
        Me.CheckBox20.Left = 5.43!
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Style = ""
        Me.CheckBox20.Text = ""
        Me.CheckBox20.Top = 4.416484!
        Me.CheckBox20.Width = 0.125!
        '
        'Line72
        '
        Me.Line72.Height = 0!
        Me.Line72.Left = 4.917084!
        Me.Line72.LineWeight = 0!
        Me.Line72.Name = "Line72"
        Me.Line72.Tag = ""
        Me.Line72.Top = 4.958167!
        Me.Line72.Width = 3.0!
        Me.Line72.X1 = 4.917084!
        Me.Line72.X2 = 7.917084!
        Me.Line72.Y1 = 4.958167!
        Me.Line72.Y2 = 4.958167!
        '
        'txtRateType2
        '
        Me.txtRateType2.DataField = "RateType2"
        Me.txtRateType2.Height = 0.15625!
        Me.txtRateType2.Left = 5.77125!
        Me.txtRateType2.Name = "txtRateType2"
        Me.txtRateType2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtRateType2.Tag = ""
        Me.txtRateType2.Text = "RateType2"
        Me.txtRateType2.Top = 6.395667!
        Me.txtRateType2.Width = 0.8958333!
        '
        'Line74
        '
        Me.Line74.Height = 0!
        Me.Line74.Left = 4.917084!
        Me.Line74.LineWeight = 0!
        Me.Line74.Name = "Line74"
        Me.Line74.Tag = ""
        Me.Line74.Top = 5.333167!
        Me.Line74.Width = 1.84375!
        Me.Line74.X1 = 4.917084!
        Me.Line74.X2 = 6.760834!
        Me.Line74.Y1 = 5.333167!
        Me.Line74.Y2 = 5.333167!
        '
        'Line356
        '
        Me.Line356.Height = 0!
        Me.Line356.Left = 4.667084!
        Me.Line356.LineWeight = 0!
        Me.Line356.Name = "Line356"
        Me.Line356.Tag = ""
        Me.Line356.Top = 6.374834!
        Me.Line356.Width = 0.770833!
        Me.Line356.X1 = 4.667084!
        Me.Line356.X2 = 5.437917!
        Me.Line356.Y1 = 6.374834!
        Me.Line356.Y2 = 6.374834!
        '
        'Label366
        '
        Me.Label366.Height = 0.1979167!
        Me.Label366.HyperLink = Nothing
        Me.Label366.Left = 4.000417!
        Me.Label366.Name = "Label366"
        Me.Label366.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label366.Tag = ""
        Me.Label366.Text = "Care Type:"
        Me.Label366.Top = 7.187334!
        Me.Label366.Width = 0.875!
        '
        'Label51
        '
        Me.Label51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Height = 0.2083!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.042!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label51.Tag = ""
        Me.Label51.Text = "CHILD CARE APPROVAL"
        Me.Label51.Top = 3.437!
        Me.Label51.Width = 3.81!
        '
        'Label40
        '
        Me.Label40.Height = 0.375!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.0625!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 26pt; font-weight: bold; text-align: left"
        Me.Label40.Tag = ""
        Me.Label40.Text = "."
        Me.Label40.Top = 6.0938!
        Me.Label40.Width = 0.125!
        '
        'Label13
        '
        Me.Label13.Height = 0.375!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.0625!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 26pt; font-weight: bold; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "."
        Me.Label13.Top = 5.6042!
        Me.Label13.Width = 0.125!
        '
        'Children
        '
        Me.Children.CloseBorder = False
        Me.Children.Height = 1.0!
        Me.Children.Left = 0.06200004!
        Me.Children.Name = "Children"
        Me.Children.Report = Nothing
        Me.Children.ReportName = "Children"
        Me.Children.Top = 4.604!
        Me.Children.Width = 3.521!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label46})
        Me.PageFooter1.Height = 0.2083!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'Label46
        '
        Me.Label46.Height = 0.2083!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.1459999!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal; text-align: left"
        Me.Label46.Tag = ""
        Me.Label46.Text = "ST1-12 "
        Me.Label46.Top = 0!
        Me.Label46.Width = 0.6667!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label109, Me.Label7, Me.Label304, Me.Box11, Me.Label305, Me.Label306, Me.Label307, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label308, Me.Label309, Me.Label23, Me.Label310, Me.Label27, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label311, Me.Label1, Me.Label2, Me.Label3, Me.Label38, Me.Label4, Me.Label5, Me.Label41, Me.Label6, Me.Label312, Me.Label45, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label72, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Label78, Me.Label79, Me.Label82, Me.Line83, Me.Label85, Me.Label87, Me.Label89, Me.Label91, Me.Line92, Me.Label93, Me.Line94, Me.Line95, Me.Line96, Me.Line97, Me.Line98, Me.Line99, Me.Label102, Me.Label104, Me.Label105, Me.Line106, Me.Line107, Me.Label110, Me.Line111, Me.Line112, Me.Line113, Me.Line114, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.txtHearingAddress1, Me.txtHearingAddress2, Me.txtHearingCityStateZipCode, Me.txtLocalLegalAidAddress1, Me.txtLocalLegalAidAddress, Me.txtLocalLegalAidCityStateZipCode, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.Label15, Me.Label21, Me.Label22, Me.Label24, Me.Label25, Me.Label26, Me.Label28, Me.Line2, Me.Line3, Me.Line4, Me.Line5, Me.Label35, Me.Label36, Me.Label37, Me.Label39, Me.Label42, Me.Label43, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Label44, Me.Label47, Me.Label53, Me.Label56, Me.Label57, Me.Line10, Me.Label77, Me.Label81, Me.CheckBox10})
        Me.ReportFooter1.Height = 10.16642!
        Me.ReportFooter1.Name = "ReportFooter1"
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
        'Label304
        '
        Me.Label304.Height = 0.25!
        Me.Label304.HyperLink = Nothing
        Me.Label304.Left = 0.04166668!
        Me.Label304.Name = "Label304"
        Me.Label304.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label304.Tag = ""
        Me.Label304.Text = "YOUR HEARING RIGHTS"
        Me.Label304.Top = 0.04166668!
        Me.Label304.Width = 2.458333!
        '
        'Box11
        '
        Me.Box11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Height = 1.0!
        Me.Box11.Left = 0!
        Me.Box11.Name = "Box11"
        Me.Box11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), Nothing, Nothing, Nothing, Nothing)
        Me.Box11.Tag = ""
        Me.Box11.Top = 0!
        Me.Box11.Width = 4.166667!
        '
        'Label305
        '
        Me.Label305.Height = 0.3333333!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label305.Tag = ""
        Me.Label305.Text = "If you ask for a hearing before an action on Cash Aid," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Medi-Cal, Food Stamps, or Child Care takes place:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label305.Top = 1.083333!
        Me.Label305.Width = 4.166667!
        '
        'Label306
        '
        Me.Label306.Height = 0.3333333!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.1666667!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label306.Tag = ""
        Me.Label306.Text = "Your Cash Aid or Medi-Cal will stay the same while you wait for a hearing."
        Me.Label306.Top = 1.416667!
        Me.Label306.Width = 3.5!
        '
        'Label307
        '
        Me.Label307.Height = 0.3333333!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 0.1666667!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label307.Tag = ""
        Me.Label307.Text = "Your Child Care Services may stay the same while you wait for a hearing."
        Me.Label307.Top = 1.75!
        Me.Label307.Width = 3.5!
        '
        'Label17
        '
        Me.Label17.Height = 0.3333333!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.1666667!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Your Food Stamps will stay the same until the hearing or the end of your certification period, whichever is earlier." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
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
        'Label308
        '
        Me.Label308.Height = 0.3333333!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label308.Tag = ""
        Me.Label308.Text = "If the hearing decision says we are right, you will owe us for any" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "extra Cash Aid, Food Stamps or Child Care Services you got." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label308.Top = 2.541667!
        Me.Label308.Width = 3.875!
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
        Me.Label309.Top = 2.875!
        Me.Label309.Width = 4.166667!
        '
        'Label23
        '
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Yes, lower or stop:"
        Me.Label23.Top = 3.041667!
        Me.Label23.Width = 1.125!
        '
        'Label310
        '
        Me.Label310.Height = 0.1666667!
        Me.Label310.HyperLink = Nothing
        Me.Label310.Left = 1.333333!
        Me.Label310.Name = "Label310"
        Me.Label310.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label310.Tag = ""
        Me.Label310.Text = "Cash Aid"
        Me.Label310.Top = 3.041667!
        Me.Label310.Width = 0.5833333!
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
        Me.Label30.Left = 0!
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
        Me.Label31.Left = 0!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Welfare to Work:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label31.Top = 3.5!
        Me.Label31.Width = 4.166667!
        '
        'Label32
        '
        Me.Label32.Height = 0.1666667!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0!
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
        Me.Label33.Text = "To get those supportive services, you must go to the activity the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "county told you to attend." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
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
        Me.Label311.Text = "If the amount of supportive services the county pays while you wait for a hearing decision is not enough to allow you to participate, you can stop going to the activity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label311.Top = 5.5!
        Me.Label311.Width = 3.791667!
        '
        'Label1
        '
        Me.Label1.Height = 0.3333333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label1.Tag = ""
        Me.Label1.Text = "*"
        Me.Label1.Top = 5.166667!
        Me.Label1.Width = 0.1666667!
        '
        'Label2
        '
        Me.Label2.Height = 0.5!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center"
        Me.Label2.Tag = ""
        Me.Label2.Text = "*"
        Me.Label2.Top = 5.5!
        Me.Label2.Width = 0.1666667!
        '
        'Label3
        '
        Me.Label3.Height = 0.1666667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Cal-Learn:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label3.Top = 6.083333!
        Me.Label3.Width = 4.166667!
        '
        'Label38
        '
        Me.Label38.Height = 0.3333333!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.1666667!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
    End Sub

End Class
