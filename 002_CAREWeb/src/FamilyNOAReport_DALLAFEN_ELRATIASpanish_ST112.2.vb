Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST112))
        '
        'Label344
        '
        Me.Label344.Name = "Label344"
        Me.Label344.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label344.Tag = ""
        Me.Label344.Text = "Dirección:"
        Me.Label344.Top = 4.364334!
        Me.Label344.Width = 0.6666667!
        '
        'Label70
        '
        Me.Label70.Height = 0.1875!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 4.041667!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label70.Tag = ""
        Me.Label70.Text = "Cíudad:"
        Me.Label70.Top = 4.551834!
        Me.Label70.Width = 0.6666667!
        '
        'Label71
        '
        Me.Label71.Height = 0.1979167!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 4.041667!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label71.Tag = ""
        Me.Label71.Text = "Clase de cuidado:"
        Me.Label71.Top = 4.739334!
        Me.Label71.Width = 1.042334!
        '
        'Line72
        '
        Me.Line72.Height = 0!
        Me.Line72.Left = 5.416667!
        Me.Line72.LineWeight = 0!
        Me.Line72.Name = "Line72"
        Me.Line72.Tag = ""
        Me.Line72.Top = 4.322917!
        Me.Line72.Width = 2.59375!
        Me.Line72.X1 = 5.416667!
        Me.Line72.X2 = 8.010417!
        Me.Line72.Y1 = 4.322917!
        Me.Line72.Y2 = 4.322917!
        '
        'Line73
        '
        Me.Line73.Height = 0!
        Me.Line73.Left = 4.75!
        Me.Line73.LineWeight = 0!
        Me.Line73.Name = "Line73"
        Me.Line73.Tag = ""
        Me.Line73.Top = 4.510417!
        Me.Line73.Width = 3.260417!
        Me.Line73.X1 = 4.75!
        Me.Line73.X2 = 8.010417!
        Me.Line73.Y1 = 4.510417!
        Me.Line73.Y2 = 4.510417!
        '
        'Line74
        '
        Me.Line74.Height = 0!
        Me.Line74.Left = 4.75!
        Me.Line74.LineWeight = 0!
        Me.Line74.Name = "Line74"
        Me.Line74.Tag = ""
        Me.Line74.Top = 4.697917!
        Me.Line74.Width = 1.8125!
        Me.Line74.X1 = 4.75!
        Me.Line74.X2 = 6.5625!
        Me.Line74.Y1 = 4.697917!
        Me.Line74.Y2 = 4.697917!
        '
        'Label345
        '
        Me.Label345.Height = 0.2083333!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 6.572917!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label345.Tag = ""
        Me.Label345.Text = "Codigo:"
        Me.Label345.Top = 4.53125!
        Me.Label345.Width = 0.4583333!
        '
        'Line76
        '
        Me.Line76.Height = 0!
        Me.Line76.Left = 7.052083!
        Me.Line76.LineWeight = 0!
        Me.Line76.Name = "Line76"
        Me.Line76.Tag = ""
        Me.Line76.Top = 4.697917!
        Me.Line76.Width = 0.958334!
        Me.Line76.X1 = 7.052083!
        Me.Line76.X2 = 8.010417!
        Me.Line76.Y1 = 4.697917!
        Me.Line76.Y2 = 4.697917!
        '
        'Label346
        '
        Me.Label346.Height = 0.1666667!
        Me.Label346.HyperLink = Nothing
        Me.Label346.Left = 5.1875!
        Me.Label346.Name = "Label346"
        Me.Label346.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal"& _ 
            "; text-align: left"
        Me.Label346.Tag = ""
        Me.Label346.Text = "Con licencia"
        Me.Label346.Top = 4.739334!
        Me.Label346.Width = 0.6666667!
        '
        'Label80
        '
        Me.Label80.Height = 0.1666667!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 6.03125!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal"& _ 
            "; text-align: left"
        Me.Label80.Tag = ""
        Me.Label80.Text = "Cuidado Infantil en el hogar"
        Me.Label80.Top = 4.739334!
        Me.Label80.Width = 1.427083!
        '
        'LicenseExempt
        '
        Me.LicenseExempt.Height = 0.1666667!
        Me.LicenseExempt.HyperLink = Nothing
        Me.LicenseExempt.Left = 5.1875!
        Me.LicenseExempt.Name = "LicenseExempt"
        Me.LicenseExempt.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: norma"& _ 
            "l; text-align: left"
        Me.LicenseExempt.Tag = ""
        Me.LicenseExempt.Text = "Exento de licencia (Que no necesita licencia)"
        Me.LicenseExempt.Top = 4.926834!
        Me.LicenseExempt.Width = 2.260417!
        '
        'txtChildName1
        '
        Me.txtChildName1.DataField = "ChildName1"
        Me.txtChildName1.Height = 0.1354167!
        Me.txtChildName1.Left = 4.729!
        Me.txtChildName1.Name = "txtChildName1"
        Me.txtChildName1.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: norma"& _ 
            "l; text-align: left"
        Me.txtChildName1.Tag = ""
        Me.txtChildName1.Text = "ChildName1"
        Me.txtChildName1.Top = 3.375!
        Me.txtChildName1.Width = 3.239583!
        '
        'txtRate1
        '
        Me.txtRate1.DataField = "Rate1"
        Me.txtRate1.Height = 0.15625!
        Me.txtRate1.Left = 4.75!
        Me.txtRate1.Name = "txtRate1"
        Me.txtRate1.OutputFormat = resources.GetString("txtRate1.OutputFormat")
        Me.txtRate1.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal"& _ 
            "; text-align: left"
        Me.txtRate1.Tag = ""
        Me.txtRate1.Text = "Rate1"
        Me.txtRate1.Top = 3.572667!
        Me.txtRate1.Width = 0.7083333!
        '
        'txtRateUnits1
        '
        Me.txtRateUnits1.DataField = "X1"
        Me.txtRateUnits1.Height = 0.15625!
        Me.txtRateUnits1.Left = 4.75!
        Me.txtRateUnits1.Name = "txtRateUnits1"
        Me.txtRateUnits1.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: norma"& _ 
            "l; text-align: left"
        Me.txtRateUnits1.Tag = ""
        Me.txtRateUnits1.Text = "X1"
        Me.txtRateUnits1.Top = 3.760167!
        Me.txtRateUnits1.Width = 0.7083333!
        '
        'txtRateTotal1
        '
        Me.txtRateTotal1.DataField = "Rate1"
        Me.txtRateTotal1.Height = 0.15625!
        Me.txtRateTotal1.Left = 4.75!
        Me.txtRateTotal1.Name = "txtRateTotal1"
        Me.txtRateTotal1.OutputFormat = resources.GetString("txtRateTotal1.OutputFormat")
        Me.txtRateTotal1.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: norma"& _ 
            "l; text-align: left"
        Me.txtRateTotal1.Tag = ""
        Me.txtRateTotal1.Text = "Rate1"
        Me.txtRateTotal1.Top = 3.947667!
        Me.txtRateTotal1.Width = 0.7083333!
        '
        'txtProviderName1
        '
        Me.txtProviderName1.DataField = "ProviderName1"
        Me.txtProviderName1.Height = 0.1354167!
        Me.txtProviderName1.Left = 5.417!
        Me.txtProviderName1.Name = "txtProviderName1"
        Me.txtProviderName1.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: norma"& _ 
            "l; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderName1.Tag = ""
        Me.txtProviderName1.Text = "ProviderName1"
        Me.txtProviderName1.Top = 4.177!
        Me.txtProviderName1.Width = 2.572917!
        '
        'txtProviderAddress1
        '
        Me.txtProviderAddress1.DataField = "ProviderStreetAddress1"
        Me.txtProviderAddress1.Height = 0.1354167!
        Me.txtProviderAddress1.Left = 4.75!
        Me.txtProviderAddress1.Name = "txtProviderAddress1"
        Me.txtProviderAddress1.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: norma"& _ 
            "l; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderAddress1.Tag = ""
        Me.txtProviderAddress1.Text = "ProviderStreetAddress1"
        Me.txtProviderAddress1.Top = 4.364!
        Me.txtProviderAddress1.Width = 3.239583!
        '
        'txtProviderCityState1
        '
        Me.txtProviderCityState1.DataField = "ProviderCityState1"
        Me.txtProviderCityState1.Height = 0.1354167!
        Me.txtProviderCityState1.Left = 4.75!
        Me.txtProviderCityState1.Name = "txtProviderCityState1"
        Me.txtProviderCityState1.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: norma"& _ 
            "l; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderCityState1.Tag = ""
        Me.txtProviderCityState1.Text = "ProviderCityState1"
        Me.txtProviderCityState1.Top = 4.552!
        Me.txtProviderCityState1.Width = 1.791667!
        '
        'txtProviderZip1
        '
        Me.txtProviderZip1.DataField = "FormattedProviderZipCode1"
        Me.txtProviderZip1.Height = 0.1354167!
        Me.txtProviderZip1.Left = 7.0625!
        Me.txtProviderZip1.Name = "txtProviderZip1"
        Me.txtProviderZip1.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: norma"& _ 
            "l; text-align: left"
        Me.txtProviderZip1.Tag = ""
        Me.txtProviderZip1.Text = "=FormatField([ProviderZipCode1],""ZipCode"")"
        Me.txtProviderZip1.Top = 4.572667!
        Me.txtProviderZip1.Width = 0.9270833!
        '
        'txtRateType1
        '
        Me.txtRateType1.DataField = "RateType1"
        Me.txtRateType1.Height = 0.15625!
        Me.txtRateType1.Left = 5.812!
        Me.txtRateType1.Name = "txtRateType1"
        Me.txtRateType1.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: norma"& _ 
            "l; text-align: left"
        Me.txtRateType1.Tag = ""
        Me.txtRateType1.Text = "RateType1"
        Me.txtRateType1.Top = 3.937!
        Me.txtRateType1.Width = 0.8958333!
        '
        'txtProviderTypeCode1
        '
        Me.txtProviderTypeCode1.DataField = "ProviderTypeCode1"
        Me.txtProviderTypeCode1.Height = 0.1666667!
        Me.txtProviderTypeCode1.Left = 4.166667!
        Me.txtProviderTypeCode1.Name = "txtProviderTypeCode1"
        Me.txtProviderTypeCode1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size"& _ 
            ": 10pt; font-weight: normal; text-align: left"
        Me.txtProviderTypeCode1.Tag = ""
        Me.txtProviderTypeCode1.Text = "ProviderTypeCode1"
        Me.txtProviderTypeCode1.Top = 4.927083!
        Me.txtProviderTypeCode1.Visible = False
        Me.txtProviderTypeCode1.Width = 0.3333333!
        '
        'Label292
        '
        Me.Label292.Height = 0.1666667!
        Me.Label292.HyperLink = Nothing
        Me.Label292.Left = 5.625!
        Me.Label292.Name = "Label292"
        Me.Label292.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label292.Tag = ""
        Me.Label292.Text = "horas"
        Me.Label292.Top = 3.781!
        Me.Label292.Width = 0.34375!
        '
        'Label293
        '
        Me.Label293.Height = 0.1666667!
        Me.Label293.HyperLink = Nothing
        Me.Label293.Left = 6.177083!
        Me.Label293.Name = "Label293"
        Me.Label293.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label293.Tag = ""
        Me.Label293.Text = "dias"
        Me.Label293.Top = 3.781!
        Me.Label293.Width = 0.3020833!
        '
        'Label348
        '
        Me.Label348.Height = 0.15625!
        Me.Label348.HyperLink = Nothing
        Me.Label348.Left = 6.645833!
        Me.Label348.Name = "Label348"
        Me.Label348.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label348.Tag = ""
        Me.Label348.Text = "semanas"
        Me.Label348.Top = 3.781!
        Me.Label348.Width = 0.5!
        '
        'Label23
        '
        Me.Label23.Height = 0.15625!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 7.322917!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label23.Tag = ""
        Me.Label23.Text = "mes"
        Me.Label23.Top = 3.781!
        Me.Label23.Width = 0.2916667!
        '
        'Label349
        '
        Me.Label349.Height = 0.2083333!
        Me.Label349.HyperLink = Nothing
        Me.Label349.Left = 4.041667!
        Me.Label349.Name = "Label349"
        Me.Label349.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label349.Tag = ""
        Me.Label349.Text = "Niño(s):"
        Me.Label349.Top = 5.156!
        Me.Label349.Width = 0.625!
        '
        'Line350
        '
        Me.Line350.Height = 0!
        Me.Line350.Left = 4.708333!
        Me.Line350.LineWeight = 0!
        Me.Line350.Name = "Line350"
        Me.Line350.Tag = ""
        Me.Line350.Top = 5.302083!
        Me.Line350.Width = 3.302084!
        Me.Line350.X1 = 4.708333!
        Me.Line350.X2 = 8.010417!
        Me.Line350.Y1 = 5.302083!
        Me.Line350.Y2 = 5.302083!
        '
        'Line351
        '
        Me.Line351.Height = 0!
        Me.Line351.Left = 4.708333!
        Me.Line351.LineWeight = 0!
        Me.Line351.Name = "Line351"
        Me.Line351.Tag = ""
        Me.Line351.Top = 5.510417!
        Me.Line351.Width = 0.770834!
        Me.Line351.X1 = 4.708333!
        Me.Line351.X2 = 5.479167!
        Me.Line351.Y1 = 5.510417!
        Me.Line351.Y2 = 5.510417!
        '
        'Line352
        '
        Me.Line352.Height = 0!
        Me.Line352.Left = 4.708333!
        Me.Line352.LineWeight = 0!
        Me.Line352.Name = "Line352"
        Me.Line352.Tag = ""
        Me.Line352.Top = 5.697917!
        Me.Line352.Width = 0.770834!
        Me.Line352.X1 = 4.708333!
        Me.Line352.X2 = 5.479167!
        Me.Line352.Y1 = 5.697917!
        Me.Line352.Y2 = 5.697917!
        '
        'Line353
        '
        Me.Line353.Height = 0!
        Me.Line353.Left = 4.708333!
        Me.Line353.LineWeight = 0!
        Me.Line353.Name = "Line353"
        Me.Line353.Tag = ""
        Me.Line353.Top = 5.885417!
        Me.Line353.Width = 0.770834!
        Me.Line353.X1 = 4.708333!
        Me.Line353.X2 = 5.479167!
        Me.Line353.Y1 = 5.885417!
        Me.Line353.Y2 = 5.885417!
        '
        'Line354
        '
        Me.Line354.Height = 0!
        Me.Line354.Left = 5.78125!
        Me.Line354.LineWeight = 0!
        Me.Line354.Name = "Line354"
        Me.Line354.Tag = ""
        Me.Line354.Top = 5.885417!
        Me.Line354.Width = 0.96875!
        Me.Line354.X1 = 5.78125!
        Me.Line354.X2 = 6.75!
        Me.Line354.Y1 = 5.885417!
        Me.Line354.Y2 = 5.885417!
        '
        'Label355
        '
        Me.Label355.Height = 0.1770833!
        Me.Label355.HyperLink = Nothing
        Me.Label355.Left = 5.479167!
        Me.Label355.Name = "Label355"
        Me.Label355.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label355.Tag = ""
        Me.Label355.Text = "por"
        Me.Label355.Top = 5.75!
        Me.Label355.Width = 0.25!
        '
        'Label356
        '
        Me.Label356.Height = 0.2083333!
        Me.Label356.HyperLink = Nothing
        Me.Label356.Left = 4.541667!
        Me.Label356.Name = "Label356"
        Me.Label356.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label356.Tag = ""
        Me.Label356.Text = "$"
        Me.Label356.Top = 5.34375!
        Me.Label356.Width = 0.125!
        '
        'Label357
        '
        Me.Label357.Height = 0.1979167!
        Me.Label357.HyperLink = Nothing
        Me.Label357.Left = 4.208333!
        Me.Label357.Name = "Label357"
        Me.Label357.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label357.Tag = ""
        Me.Label357.Text = "X"
        Me.Label357.Top = 5.552083!
        Me.Label357.Width = 0.1666667!
        '
        'Label358
        '
        Me.Label358.Height = 0.1979167!
        Me.Label358.HyperLink = Nothing
        Me.Label358.Left = 4.208333!
        Me.Label358.Name = "Label358"
        Me.Label358.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label358.Tag = ""
        Me.Label358.Text = "="
        Me.Label358.Top = 5.739583!
        Me.Label358.Width = 0.1666667!
        '
        'Label359
        '
        Me.Label359.Height = 0.2083333!
        Me.Label359.HyperLink = Nothing
        Me.Label359.Left = 4.541667!
        Me.Label359.Name = "Label359"
        Me.Label359.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label359.Tag = ""
        Me.Label359.Text = "$"
        Me.Label359.Top = 5.71875!
        Me.Label359.Width = 0.125!
        '
        'Label360
        '
        Me.Label360.Height = 0.1770833!
        Me.Label360.HyperLink = Nothing
        Me.Label360.Left = 5.5!
        Me.Label360.Name = "Label360"
        Me.Label360.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label360.Tag = ""
        Me.Label360.Text = "Tarifa"
        Me.Label360.Top = 5.364334!
        Me.Label360.Width = 0.4895833!
        '
        'Label361
        '
        Me.Label361.Height = 0.1875!
        Me.Label361.HyperLink = Nothing
        Me.Label361.Left = 4.041667!
        Me.Label361.Name = "Label361"
        Me.Label361.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label361.Tag = ""
        Me.Label361.Text = "Nombre del Proveedor:"
        Me.Label361.Top = 5.9685!
        Me.Label361.Width = 1.333333!
        '
        'Label362
        '
        Me.Label362.Height = 0.1875!
        Me.Label362.HyperLink = Nothing
        Me.Label362.Left = 4.041667!
        Me.Label362.Name = "Label362"
        Me.Label362.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label362.Tag = ""
        Me.Label362.Text = "Dirección:"
        Me.Label362.Top = 6.156!
        Me.Label362.Width = 0.6666667!
        '
        'Label363
        '
        Me.Label363.Height = 0.1875!
        Me.Label363.HyperLink = Nothing
        Me.Label363.Left = 4.041667!
        Me.Label363.Name = "Label363"
        Me.Label363.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label363.Tag = ""
        Me.Label363.Text = "Cíudad:"
        Me.Label363.Top = 6.3435!
        Me.Label363.Width = 0.6666667!
        '
        'Label364
        '
        Me.Label364.Height = 0.1979167!
        Me.Label364.HyperLink = Nothing
        Me.Label364.Left = 4.041667!
        Me.Label364.Name = "Label364"
        Me.Label364.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label364.Tag = ""
        Me.Label364.Text = "Clase de cuidado:"
        Me.Label364.Top = 6.531!
        Me.Label364.Width = 1.218334!
        '
        'Line365
        '
        Me.Line365.Height = 0!
        Me.Line365.Left = 5.416667!
        Me.Line365.LineWeight = 0!
        Me.Line365.Name = "Line365"
        Me.Line365.Tag = ""
        Me.Line365.Top = 6.114583!
        Me.Line365.Width = 2.59375!
        Me.Line365.X1 = 5.416667!
        Me.Line365.X2 = 8.010417!
        Me.Line365.Y1 = 6.114583!
        Me.Line365.Y2 = 6.114583!
        '
        'Line366
        '
        Me.Line366.Height = 0!
        Me.Line366.Left = 4.75!
        Me.Line366.LineWeight = 0!
        Me.Line366.Name = "Line366"
        Me.Line366.Tag = ""
        Me.Line366.Top = 6.302083!
        Me.Line366.Width = 3.260417!
        Me.Line366.X1 = 4.75!
        Me.Line366.X2 = 8.010417!
        Me.Line366.Y1 = 6.302083!
        Me.Line366.Y2 = 6.302083!
        '
        'Line367
        '
        Me.Line367.Height = 0!
        Me.Line367.Left = 4.75!
        Me.Line367.LineWeight = 0!
        Me.Line367.Name = "Line367"
        Me.Line367.Tag = ""
        Me.Line367.Top = 6.489583!
        Me.Line367.Width = 1.8125!
        Me.Line367.X1 = 4.75!
        Me.Line367.X2 = 6.5625!
        Me.Line367.Y1 = 6.489583!
        Me.Line367.Y2 = 6.489583!
        '
        'Label368
        '
        Me.Label368.Height = 0.2083333!
        Me.Label368.HyperLink = Nothing
        Me.Label368.Left = 6.572917!
        Me.Label368.Name = "Label368"
        Me.Label368.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label368.Tag = ""
        Me.Label368.Text = "Codigo:"
        Me.Label368.Top = 6.322917!
        Me.Label368.Width = 0.4583333!
        '
        'Line369
        '
        Me.Line369.Height = 0!
        Me.Line369.Left = 7.052083!
        Me.Line369.LineWeight = 0!
        Me.Line369.Name = "Line369"
        Me.Line369.Tag = ""
        Me.Line369.Top = 6.489583!
        Me.Line369.Width = 0.958334!
        Me.Line369.X1 = 7.052083!
        Me.Line369.X2 = 8.010417!
        Me.Line369.Y1 = 6.489583!
        Me.Line369.Y2 = 6.489583!
        '
        'Label371
        '
        Me.Label371.Height = 0.1666667!
        Me.Label371.HyperLink = Nothing
        Me.Label371.Left = 5.1875!
        Me.Label371.Name = "Label371"
        Me.Label371.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal"& _ 
            "; text-align: left"
        Me.Label371.Tag = ""
        Me.Label371.Text = "Con licencia"
        Me.Label371.Top = 6.531!
        Me.Label371.Width = 0.6666667!
        '
        'Label373
        '
        Me.Label373.Height = 0.1666667!
        Me.Label373.HyperLink = Nothing
        Me.Label373.Left = 6.03125!
        Me.Label373.Name = "Label373"
        Me.Label373.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal"& _ 
            "; text-align: left"
        Me.Label373.Tag = ""
        Me.Label373.Text = "Cuidado Infantil en el hogar"
        Me.Label373.Top = 6.531!
        Me.Label373.Width = 1.427083!
        '
        'Label375
        '
        Me.Label375.Height = 0.1666667!
        Me.Label375.HyperLink = Nothing
        Me.Label375.Left = 5.1875!
        Me.Label375.Name = "Label375"
        Me.Label375.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal"& _ 
            "; text-align: left"
        Me.Label375.Tag = ""
        Me.Label375.Text = "Exento de licencia (Que no necesita licencia)"
        Me.Label375.Top = 6.7185!
        Me.Label375.Width = 2.260417!
        '
        'txtChildName2
        '
        Me.txtChildName2.DataField = "ChildName2"
        Me.txtChildName2.Height = 0.1354167!
        Me.txtChildName2.Left = 4.75!
        Me.txtChildName2.Name = "txtChildName2"
        Me.txtChildName2.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: norma"& _ 
            "l; text-align: left"
        Me.txtChildName2.Tag = ""
        Me.txtChildName2.Text = "ChildName2"
        Me.txtChildName2.Top = 5.156!
        Me.txtChildName2.Width = 3.21875!
        '
        'txtRate2
        '
        Me.txtRate2.DataField = "Rate2"
        Me.txtRate2.Height = 0.15625!
        Me.txtRate2.Left = 4.75!
        Me.txtRate2.Name = "txtRate2"
        Me.txtRate2.OutputFormat = resources.GetString("txtRate2.OutputFormat")
        Me.txtRate2.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal"& _ 
            "; text-align: left"
        Me.txtRate2.Tag = ""
        Me.txtRate2.Text = "Rate2"
        Me.txtRate2.Top = 5.364334!
        Me.txtRate2.Width = 0.7083333!
        '
        'txtRateUnits2
        '
        Me.txtRateUnits2.DataField = "X2"
        Me.txtRateUnits2.Height = 0.15625!
        Me.txtRateUnits2.Left = 4.75!
        Me.txtRateUnits2.Name = "txtRateUnits2"
        Me.txtRateUnits2.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: norma"& _ 
            "l; text-align: left"
        Me.txtRateUnits2.Tag = ""
        Me.txtRateUnits2.Text = "X2"
        Me.txtRateUnits2.Top = 5.551834!
        Me.txtRateUnits2.Width = 0.7083333!
        '
        'txtRateTotal2
        '
        Me.txtRateTotal2.DataField = "Rate2"
        Me.txtRateTotal2.Height = 0.15625!
        Me.txtRateTotal2.Left = 4.75!
        Me.txtRateTotal2.Name = "txtRateTotal2"
        Me.txtRateTotal2.OutputFormat = resources.GetString("txtRateTotal2.OutputFormat")
        Me.txtRateTotal2.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: norma"& _ 
            "l; text-align: left"
        Me.txtRateTotal2.Tag = ""
        Me.txtRateTotal2.Text = "Rate2"
        Me.txtRateTotal2.Top = 5.739334!
        Me.txtRateTotal2.Width = 0.7083333!
        '
        'txtProviderName2
        '
        Me.txtProviderName2.DataField = "ProviderName2"
        Me.txtProviderName2.Height = 0.1354167!
        Me.txtProviderName2.Left = 5.417!
        Me.txtProviderName2.Name = "txtProviderName2"
        Me.txtProviderName2.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: norma"& _ 
            "l; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderName2.Tag = ""
        Me.txtProviderName2.Text = "ProviderName2"
        Me.txtProviderName2.Top = 5.968!
        Me.txtProviderName2.Width = 2.572917!
        '
        'txtProviderAddress2
        '
        Me.txtProviderAddress2.DataField = "ProviderStreetAddress2"
        Me.txtProviderAddress2.Height = 0.1354167!
        Me.txtProviderAddress2.Left = 4.75!
        Me.txtProviderAddress2.Name = "txtProviderAddress2"
        Me.txtProviderAddress2.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: norma"& _ 
            "l; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderAddress2.Tag = ""
        Me.txtProviderAddress2.Text = "ProviderStreetAddress2"
        Me.txtProviderAddress2.Top = 6.156!
        Me.txtProviderAddress2.Width = 3.239583!
        '
        'txtProviderCityState2
        '
        Me.txtProviderCityState2.DataField = "ProviderCityState2"
        Me.txtProviderCityState2.Height = 0.1354167!
        Me.txtProviderCityState2.Left = 4.75!
        Me.txtProviderCityState2.Name = "txtProviderCityState2"
        Me.txtProviderCityState2.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: norma"& _ 
            "l; text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderCityState2.Tag = ""
        Me.txtProviderCityState2.Text = "ProviderCityState2"
        Me.txtProviderCityState2.Top = 6.343!
        Me.txtProviderCityState2.Width = 1.791667!
        '
        'txtProviderZip2
        '
        Me.txtProviderZip2.DataField = "FormattedProviderZipCode2"
        Me.txtProviderZip2.Height = 0.1354167!
        Me.txtProviderZip2.Left = 7.0625!
        Me.txtProviderZip2.Name = "txtProviderZip2"
        Me.txtProviderZip2.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: norma"& _ 
            "l; text-align: left"
        Me.txtProviderZip2.Tag = ""
        Me.txtProviderZip2.Text = "=FormatField([ProviderZipCode2],""ZipCode"")"
        Me.txtProviderZip2.Top = 6.364334!
        Me.txtProviderZip2.Width = 0.9270833!
        '
        'txtRateType2
        '
        Me.txtRateType2.DataField = "RateType2"
        Me.txtRateType2.Height = 0.15625!
        Me.txtRateType2.Left = 5.8125!
        Me.txtRateType2.Name = "txtRateType2"
        Me.txtRateType2.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: norma"& _ 
            "l; text-align: left"
        Me.txtRateType2.Tag = ""
        Me.txtRateType2.Text = "RateType2"
        Me.txtRateType2.Top = 5.739334!
        Me.txtRateType2.Width = 0.8958333!
        '
        'txtProviderTypeCode2
        '
        Me.txtProviderTypeCode2.DataField = "ProviderTypeCode2"
        Me.txtProviderTypeCode2.Height = 0.1666667!
        Me.txtProviderTypeCode2.Left = 4.166667!
        Me.txtProviderTypeCode2.Name = "txtProviderTypeCode2"
        Me.txtProviderTypeCode2.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size"& _ 
            ": 10pt; font-weight: normal; text-align: left"
        Me.txtProviderTypeCode2.Tag = ""
        Me.txtProviderTypeCode2.Text = "ProviderTypeCode2"
        Me.txtProviderTypeCode2.Top = 6.71875!
        Me.txtProviderTypeCode2.Visible = False
        Me.txtProviderTypeCode2.Width = 0.3333333!
        '
        'Label387
        '
        Me.Label387.Height = 0.1666667!
        Me.Label387.HyperLink = Nothing
        Me.Label387.Left = 5.625!
        Me.Label387.Name = "Label387"
        Me.Label387.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label387.Tag = ""
        Me.Label387.Text = "horas"
        Me.Label387.Top = 5.572667!
        Me.Label387.Width = 0.34375!
        '
        'Label389
        '
        Me.Label389.Height = 0.1666667!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 6.177083!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label389.Tag = ""
        Me.Label389.Text = "dias"
        Me.Label389.Top = 5.572667!
        Me.Label389.Width = 0.3020833!
        '
        'Label391
        '
        Me.Label391.Height = 0.15625!
        Me.Label391.HyperLink = Nothing
        Me.Label391.Left = 6.645833!
        Me.Label391.Name = "Label391"
        Me.Label391.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label391.Tag = ""
        Me.Label391.Text = "semanas"
        Me.Label391.Top = 5.572667!
        Me.Label391.Width = 0.5!
        '
        'Label393
        '
        Me.Label393.Height = 0.15625!
        Me.Label393.HyperLink = Nothing
        Me.Label393.Left = 7.322917!
        Me.Label393.Name = "Label393"
        Me.Label393.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef"& _ 
            "t"
        Me.Label393.Tag = ""
        Me.Label393.Text = "mes"
        Me.Label393.Top = 5.572667!
        Me.Label393.Width = 0.2916667!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.041667!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal"& _ 
            "; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Fecha:"
        Me.Label2.Top = 0.3955836!
        Me.Label2.Width = 1.333333!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 5.416667!
        Me.Line3.LineWeight = 0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.5416667!
        Me.Line3.Width = 2.614583!
        Me.Line3.X1 = 5.416667!
        Me.Line3.X2 = 8.03125!
        Me.Line3.Y1 = 0.5416667!
        Me.Line3.Y2 = 0.5416667!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.041667!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal"& _ 
            "; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Nombre del Caso:"
        Me.Label4.Top = 0.6039169!
        Me.Label4.Width = 1.333333!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 5.416667!
        Me.Line5.LineWeight = 0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.75!
        Me.Line5.Width = 2.614583!
        Me.Line5.X1 = 5.416667!
        Me.Line5.X2 = 8.03125!
        Me.Line5.Y1 = 0.75!
        Me.Line5.Y2 = 0.75!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.041667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal"& _ 
            "; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Número del Caso:"
        Me.Label6.Top = 0.8122503!
        Me.Label6.Width = 1.333333!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 5.416667!
        Me.Line7.LineWeight = 0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.9583333!
        Me.Line7.Width = 2.614583!
        Me.Line7.X1 = 5.416667!
        Me.Line7.X2 = 8.03125!
        Me.Line7.Y1 = 0.9583333!
        Me.Line7.Y2 = 0.9583333!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.041667!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal"& _ 
            "; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Nombre del Representante:"
        Me.Label8.Top = 1.020584!
        Me.Label8.Width = 1.333333!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 5.416667!
        Me.Line9.LineWeight = 0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 1.166667!
        Me.Line9.Width = 2.614583!
        Me.Line9.X1 = 5.416667!
        Me.Line9.X2 = 8.03125!
        Me.Line9.Y1 = 1.166667!
        Me.Line9.Y2 = 1.166667!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.041667!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal"& _ 
            "; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Firma del Representante:"
        Me.Label10.Top = 1.228917!
        Me.Label10.Width = 1.333333!
        '
        'Line11
        '
        Me.Line11.Height = 0!
        Me.Line11.Left = 5.416667!
        Me.Line11.LineWeight = 0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 1.375!
        Me.Line11.Width = 2.614583!
        Me.Line11.X1 = 5.416667!
        Me.Line11.X2 = 8.03125!
        Me.Line11.Y1 = 1.375!
        Me.Line11.Y2 = 1.375!
        '
        'Label12
        '
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.041667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal"& _ 
            "; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Agencia:"
        Me.Label12.Top = 1.43725!
        Me.Label12.Width = 1.333333!
        '
        'Line13
        '
        Me.Line13.Height = 0!
        Me.Line13.Left = 5.416667!
        Me.Line13.LineWeight = 0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 1.583333!
        Me.Line13.Width = 2.614583!
        Me.Line13.X1 = 5.416667!
        Me.Line13.X2 = 8.03125!
        Me.Line13.Y1 = 1.583333!
        Me.Line13.Y2 = 1.583333!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.041667!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal"& _ 
            "; text-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Telefono:"
        Me.Label14.Top = 1.645584!
        Me.Label14.Width = 1.333333!

    End Sub

End Class
