Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Export
Imports System.Drawing.Printing
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Drawing
Imports System.ComponentModel

Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST114
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_DefaultSpanish_ST114))
        '
        'Label344
        '
        Me.Label344.Tag = ""
        Me.Label344.Text = "X"
        Me.Label344.Top = 1.311!
        Me.Label344.Width = 0.1666667!
        '
        'Label345
        '
        Me.Label345.Height = 0.1979167!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 0.289!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 1"
        Me.Label345.Tag = ""
        Me.Label345.Text = "="
        Me.Label345.Top = 1.627!
        Me.Label345.Width = 0.1666667!
        '
        'Label66
        '
        Me.Label66.Height = 0.2083333!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.622332!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t"
        Me.Label66.Tag = ""
        Me.Label66.Text = "$"
        Me.Label66.Top = 1.606167!
        Me.Label66.Width = 0.125!
        '
        'Label67
        '
        Me.Label67.Height = 0.1770833!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 1.590751!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label67.Tag = ""
        Me.Label67.Text = "tasa"
        Me.Label67.Top = 1.029584!
        Me.Label67.Width = 0.4222492!
        '
        'Label346
        '
        Me.Label346.Height = 0.1875!
        Me.Label346.HyperLink = Nothing
        Me.Label346.Left = 0.03200001!
        Me.Label346.Name = "Label346"
        Me.Label346.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 1"
        Me.Label346.Tag = ""
        Me.Label346.Text = "Nombre del proveedor:"
        Me.Label346.Top = 1.988!
        Me.Label346.Width = 1.486!
        '
        'Line72
        '
        Me.Line72.Height = 0.0!
        Me.Line72.Left = 1.591!
        Me.Line72.LineWeight = 0.0!
        Me.Line72.Name = "Line72"
        Me.Line72.Tag = ""
        Me.Line72.Top = 2.175833!
        Me.Line72.Width = 2.999998!
        Me.Line72.X1 = 1.591!
        Me.Line72.X2 = 4.590998!
        Me.Line72.Y1 = 2.175833!
        Me.Line72.Y2 = 2.175833!
        '
        'txtChildName1
        '
        Me.txtChildName1.CanGrow = False
        Me.txtChildName1.DataField = "ChildName1"
        Me.txtChildName1.Height = 0.2095005!
        Me.txtChildName1.Left = 0.8305853!
        Me.txtChildName1.Name = "txtChildName1"
        Me.txtChildName1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtChildName1.Tag = ""
        Me.txtChildName1.Text = "ChildName1"
        Me.txtChildName1.Top = 0.716!
        Me.txtChildName1.Width = 3.166667!
        '
        'txtRate1
        '
        Me.txtRate1.CanGrow = False
        Me.txtRate1.Height = 0.15625!
        Me.txtRate1.Left = 0.8303335!
        Me.txtRate1.Name = "txtRate1"
        Me.txtRate1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtRate1.Tag = ""
        Me.txtRate1.Text = Nothing
        Me.txtRate1.Top = 0.9983339!
        Me.txtRate1.Width = 0.7083333!
        '
        'txtRateUnits1
        '
        Me.txtRateUnits1.CanGrow = False
        Me.txtRateUnits1.DataField = "X1"
        Me.txtRateUnits1.Height = 0.15625!
        Me.txtRateUnits1.Left = 0.8466646!
        Me.txtRateUnits1.Name = "txtRateUnits1"
        Me.txtRateUnits1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtRateUnits1.Tag = ""
        Me.txtRateUnits1.Text = "X1"
        Me.txtRateUnits1.Top = 1.290168!
        Me.txtRateUnits1.Width = 0.7083333!
        '
        'txtRateTotal1
        '
        Me.txtRateTotal1.CanGrow = False
        Me.txtRateTotal1.DataField = "Rate1"
        Me.txtRateTotal1.Height = 0.15625!
        Me.txtRateTotal1.Left = 0.8306646!
        Me.txtRateTotal1.Name = "txtRateTotal1"
        Me.txtRateTotal1.OutputFormat = resources.GetString("txtRateTotal1.OutputFormat")
        Me.txtRateTotal1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtRateTotal1.Tag = ""
        Me.txtRateTotal1.Text = "Rate1"
        Me.txtRateTotal1.Top = 1.606167!
        Me.txtRateTotal1.Width = 0.7083333!
        '
        'txtProviderName1
        '
        Me.txtProviderName1.CanGrow = False
        Me.txtProviderName1.DataField = "ProviderName1"
        Me.txtProviderName1.Height = 0.1774166!
        Me.txtProviderName1.Left = 1.591!
        Me.txtProviderName1.Name = "txtProviderName1"
        Me.txtProviderName1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtProviderName1.Tag = ""
        Me.txtProviderName1.Text = "ProviderName1"
        Me.txtProviderName1.Top = 1.988!
        Me.txtProviderName1.Width = 2.979167!
        '
        'txtRateType1
        '
        Me.txtRateType1.CanGrow = False
        Me.txtRateType1.DataField = "RateType1"
        Me.txtRateType1.Height = 0.15625!
        Me.txtRateType1.Left = 1.893164!
        Me.txtRateType1.Name = "txtRateType1"
        Me.txtRateType1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtRateType1.Tag = ""
        Me.txtRateType1.Text = "RateType1"
        Me.txtRateType1.Top = 1.606167!
        Me.txtRateType1.Width = 0.8958333!
        '
        'Label353
        '
        Me.Label353.Height = 0.2083333!
        Me.Label353.HyperLink = Nothing
        Me.Label353.Left = 0.122!
        Me.Label353.Name = "Label353"
        Me.Label353.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t"
        Me.Label353.Tag = ""
        Me.Label353.Text = "Niño(s):"
        Me.Label353.Top = 2.623333!
        Me.Label353.Width = 0.667!
        '
        'Line354
        '
        Me.Line354.Height = 0.0!
        Me.Line354.Left = 0.7886689!
        Me.Line354.LineWeight = 0.0!
        Me.Line354.Name = "Line354"
        Me.Line354.Tag = ""
        Me.Line354.Top = 2.789999!
        Me.Line354.Width = 3.249998!
        Me.Line354.X1 = 0.7886689!
        Me.Line354.X2 = 4.038667!
        Me.Line354.Y1 = 2.789999!
        Me.Line354.Y2 = 2.789999!
        '
        'Line355
        '
        Me.Line355.Height = 0.0!
        Me.Line355.Left = 0.7886689!
        Me.Line355.LineWeight = 0.0!
        Me.Line355.Name = "Line355"
        Me.Line355.Tag = ""
        Me.Line355.Top = 2.998333!
        Me.Line355.Width = 0.7708322!
        Me.Line355.X1 = 0.7886689!
        Me.Line355.X2 = 1.559501!
        Me.Line355.Y1 = 2.998333!
        Me.Line355.Y2 = 2.998333!
        '
        'Line356
        '
        Me.Line356.Height = 0.0!
        Me.Line356.Left = 0.8050001!
        Me.Line356.LineWeight = 0.0!
        Me.Line356.Name = "Line356"
        Me.Line356.Tag = ""
        Me.Line356.Top = 3.248!
        Me.Line356.Width = 0.7708319!
        Me.Line356.X1 = 0.8050001!
        Me.Line356.X2 = 1.575832!
        Me.Line356.Y1 = 3.248!
        Me.Line356.Y2 = 3.248!
        '
        'Line357
        '
        Me.Line357.Height = 0.0!
        Me.Line357.Left = 0.7683355!
        Me.Line357.LineWeight = 0.0!
        Me.Line357.Name = "Line357"
        Me.Line357.Tag = ""
        Me.Line357.Top = 3.566668!
        Me.Line357.Width = 0.7708325!
        Me.Line357.X1 = 0.7683355!
        Me.Line357.X2 = 1.539168!
        Me.Line357.Y1 = 3.566668!
        Me.Line357.Y2 = 3.566668!
        '
        'Line358
        '
        Me.Line358.Height = 0.0!
        Me.Line358.Left = 1.892751!
        Me.Line358.LineWeight = 0.0!
        Me.Line358.Name = "Line358"
        Me.Line358.Tag = ""
        Me.Line358.Top = 3.556668!
        Me.Line358.Width = 0.96875!
        Me.Line358.X1 = 1.892751!
        Me.Line358.X2 = 2.861501!
        Me.Line358.Y1 = 3.556668!
        Me.Line358.Y2 = 3.556668!
        '
        'Label360
        '
        Me.Label360.Height = 0.2083333!
        Me.Label360.HyperLink = Nothing
        Me.Label360.Left = 0.622001!
        Me.Label360.Name = "Label360"
        Me.Label360.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t"
        Me.Label360.Tag = ""
        Me.Label360.Text = "$"
        Me.Label360.Top = 2.831666!
        Me.Label360.Width = 0.125!
        '
        'Label361
        '
        Me.Label361.Height = 0.2083333!
        Me.Label361.HyperLink = Nothing
        Me.Label361.Left = 0.6016675!
        Me.Label361.Name = "Label361"
        Me.Label361.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t"
        Me.Label361.Tag = ""
        Me.Label361.Text = "$"
        Me.Label361.Top = 3.4!
        Me.Label361.Width = 0.125!
        '
        'Label363
        '
        Me.Label363.Height = 0.1875!
        Me.Label363.HyperLink = Nothing
        Me.Label363.Left = 0.113!
        Me.Label363.Name = "Label363"
        Me.Label363.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-a" &
    "lign: left; ddo-char-set: 1"
        Me.Label363.Tag = ""
        Me.Label363.Text = "Nombre del proveedor:"
        Me.Label363.Top = 3.802!
        Me.Label363.Width = 1.563!
        '
        'Line367
        '
        Me.Line367.Height = 0.0!
        Me.Line367.Left = 1.576!
        Me.Line367.LineWeight = 0.0!
        Me.Line367.Name = "Line367"
        Me.Line367.Tag = ""
        Me.Line367.Top = 3.989833!
        Me.Line367.Width = 2.999998!
        Me.Line367.X1 = 1.576!
        Me.Line367.X2 = 4.575998!
        Me.Line367.Y1 = 3.989833!
        Me.Line367.Y2 = 3.989833!
        '
        'txtChildName2
        '
        Me.txtChildName2.CanGrow = False
        Me.txtChildName2.DataField = "ChildName2"
        Me.txtChildName2.Height = 0.1354167!
        Me.txtChildName2.Left = 0.8715833!
        Me.txtChildName2.Name = "txtChildName2"
        Me.txtChildName2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtChildName2.Tag = ""
        Me.txtChildName2.Text = "ChildName2"
        Me.txtChildName2.Top = 2.623084!
        Me.txtChildName2.Width = 3.166667!
        '
        'txtRate2
        '
        Me.txtRate2.CanGrow = False
        Me.txtRate2.Height = 0.15625!
        Me.txtRate2.Left = 0.8303335!
        Me.txtRate2.Name = "txtRate2"
        Me.txtRate2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtRate2.Tag = ""
        Me.txtRate2.Text = Nothing
        Me.txtRate2.Top = 2.831666!
        Me.txtRate2.Width = 0.7083333!
        '
        'txtRateTotal2
        '
        Me.txtRateTotal2.CanGrow = False
        Me.txtRateTotal2.DataField = "Rate2"
        Me.txtRateTotal2.Height = 0.15625!
        Me.txtRateTotal2.Left = 0.8100001!
        Me.txtRateTotal2.Name = "txtRateTotal2"
        Me.txtRateTotal2.OutputFormat = resources.GetString("txtRateTotal2.OutputFormat")
        Me.txtRateTotal2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtRateTotal2.Tag = ""
        Me.txtRateTotal2.Text = "Rate2"
        Me.txtRateTotal2.Top = 3.4!
        Me.txtRateTotal2.Width = 0.7083333!
        '
        'txtRateType2
        '
        Me.txtRateType2.CanGrow = False
        Me.txtRateType2.DataField = "RateType2"
        Me.txtRateType2.Height = 0.15625!
        Me.txtRateType2.Left = 1.924!
        Me.txtRateType2.Name = "txtRateType2"
        Me.txtRateType2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtRateType2.Tag = ""
        Me.txtRateType2.Text = "RateType2"
        Me.txtRateType2.Top = 3.39!
        Me.txtRateType2.Width = 0.8958333!
        '
        'Label396
        '
        Me.Label396.Height = 0.2083333!
        Me.Label396.HyperLink = Nothing
        Me.Label396.Left = 0.122!
        Me.Label396.Name = "Label396"
        Me.Label396.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t"
        Me.Label396.Tag = ""
        Me.Label396.Text = "Niño(s):"
        Me.Label396.Top = 4.467083!
        Me.Label396.Width = 0.75!
        '
        'Line397
        '
        Me.Line397.Height = 0.0!
        Me.Line397.Left = 0.7886689!
        Me.Line397.LineWeight = 0.0!
        Me.Line397.Name = "Line397"
        Me.Line397.Tag = ""
        Me.Line397.Top = 4.63375!
        Me.Line397.Width = 3.249998!
        Me.Line397.X1 = 0.7886689!
        Me.Line397.X2 = 4.038667!
        Me.Line397.Y1 = 4.63375!
        Me.Line397.Y2 = 4.63375!
        '
        'Line398
        '
        Me.Line398.Height = 0.0!
        Me.Line398.Left = 0.7886689!
        Me.Line398.LineWeight = 0.0!
        Me.Line398.Name = "Line398"
        Me.Line398.Tag = ""
        Me.Line398.Top = 4.842083!
        Me.Line398.Width = 0.7708322!
        Me.Line398.X1 = 0.7886689!
        Me.Line398.X2 = 1.559501!
        Me.Line398.Y1 = 4.842083!
        Me.Line398.Y2 = 4.842083!
        '
        'Line399
        '
        Me.Line399.Height = 0.0!
        Me.Line399.Left = 0.7803354!
        Me.Line399.LineWeight = 0.0!
        Me.Line399.Name = "Line399"
        Me.Line399.Tag = ""
        Me.Line399.Top = 5.212667!
        Me.Line399.Width = 0.7708316!
        Me.Line399.X1 = 0.7803354!
        Me.Line399.X2 = 1.551167!
        Me.Line399.Y1 = 5.212667!
        Me.Line399.Y2 = 5.212667!
        '
        'Line400
        '
        Me.Line400.Height = 0.0!
        Me.Line400.Left = 0.7973355!
        Me.Line400.LineWeight = 0.0!
        Me.Line400.Name = "Line400"
        Me.Line400.Tag = ""
        Me.Line400.Top = 5.500667!
        Me.Line400.Width = 0.7708325!
        Me.Line400.X1 = 0.7973355!
        Me.Line400.X2 = 1.568168!
        Me.Line400.Y1 = 5.500667!
        Me.Line400.Y2 = 5.500667!
        '
        'Line401
        '
        Me.Line401.Height = 0.0!
        Me.Line401.Left = 1.87025!
        Me.Line401.LineWeight = 0.0!
        Me.Line401.Name = "Line401"
        Me.Line401.Tag = ""
        Me.Line401.Top = 5.500667!
        Me.Line401.Width = 0.96875!
        Me.Line401.X1 = 1.87025!
        Me.Line401.X2 = 2.839!
        Me.Line401.Y1 = 5.500667!
        Me.Line401.Y2 = 5.500667!
        '
        'Label402
        '
        Me.Label402.Height = 0.2267502!
        Me.Label402.HyperLink = Nothing
        Me.Label402.Left = 1.568168!
        Me.Label402.Name = "Label402"
        Me.Label402.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label402.Tag = ""
        Me.Label402.Text = "por"
        Me.Label402.Top = 5.36525!
        Me.Label402.Width = 0.25!
        '
        'Label403
        '
        Me.Label403.Height = 0.2083333!
        Me.Label403.HyperLink = Nothing
        Me.Label403.Left = 0.622001!
        Me.Label403.Name = "Label403"
        Me.Label403.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t"
        Me.Label403.Tag = ""
        Me.Label403.Text = "$"
        Me.Label403.Top = 4.675416!
        Me.Label403.Width = 0.125!
        '
        'Label404
        '
        Me.Label404.Height = 0.2083333!
        Me.Label404.HyperLink = Nothing
        Me.Label404.Left = 0.6306675!
        Me.Label404.Name = "Label404"
        Me.Label404.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" &
    "t"
        Me.Label404.Tag = ""
        Me.Label404.Text = "$"
        Me.Label404.Top = 5.334!
        Me.Label404.Width = 0.125!
        '
        'Label405
        '
        Me.Label405.Height = 0.1770833!
        Me.Label405.HyperLink = Nothing
        Me.Label405.Left = 1.590751!
        Me.Label405.Name = "Label405"
        Me.Label405.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label405.Tag = ""
        Me.Label405.Text = "tasa"
        Me.Label405.Top = 4.706666!
        Me.Label405.Width = 0.4222492!
        '
        'Label406
        '
        Me.Label406.Height = 0.1875!
        Me.Label406.HyperLink = Nothing
        Me.Label406.Left = 0.183!
        Me.Label406.Name = "Label406"
        Me.Label406.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 1"
        Me.Label406.Tag = ""
        Me.Label406.Text = "Nombre del proveedor:"
        Me.Label406.Top = 5.829!
        Me.Label406.Width = 1.603!
        '
        'txtChildName3
        '
        Me.txtChildName3.CanGrow = False
        Me.txtChildName3.DataField = "ChildName3"
        Me.txtChildName3.Height = 0.1354167!
        Me.txtChildName3.Left = 0.8305853!
        Me.txtChildName3.Name = "txtChildName3"
        Me.txtChildName3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtChildName3.Tag = ""
        Me.txtChildName3.Text = "ChildName3"
        Me.txtChildName3.Top = 4.467083!
        Me.txtChildName3.Width = 3.166667!
        '
        'txtRate3
        '
        Me.txtRate3.CanGrow = False
        Me.txtRate3.Height = 0.15625!
        Me.txtRate3.Left = 0.8303335!
        Me.txtRate3.Name = "txtRate3"
        Me.txtRate3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtRate3.Tag = ""
        Me.txtRate3.Text = Nothing
        Me.txtRate3.Top = 4.675416!
        Me.txtRate3.Width = 0.7083333!
        '
        'txtRateUnits3
        '
        Me.txtRateUnits3.CanGrow = False
        Me.txtRateUnits3.DataField = "X3"
        Me.txtRateUnits3.Height = 0.15625!
        Me.txtRateUnits3.Left = 0.822!
        Me.txtRateUnits3.Name = "txtRateUnits3"
        Me.txtRateUnits3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtRateUnits3.Tag = ""
        Me.txtRateUnits3.Text = "X3"
        Me.txtRateUnits3.Top = 5.046!
        Me.txtRateUnits3.Width = 0.7083333!
        '
        'txtRateTotal3
        '
        Me.txtRateTotal3.CanGrow = False
        Me.txtRateTotal3.DataField = "Rate3"
        Me.txtRateTotal3.Height = 0.15625!
        Me.txtRateTotal3.Left = 0.8390001!
        Me.txtRateTotal3.Name = "txtRateTotal3"
        Me.txtRateTotal3.OutputFormat = resources.GetString("txtRateTotal3.OutputFormat")
        Me.txtRateTotal3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtRateTotal3.Tag = ""
        Me.txtRateTotal3.Text = "Rate3"
        Me.txtRateTotal3.Top = 5.334!
        Me.txtRateTotal3.Width = 0.7083333!
        '
        'txtProviderName3
        '
        Me.txtProviderName3.CanGrow = False
        Me.txtProviderName3.DataField = "ProviderName3"
        Me.txtProviderName3.Height = 0.1874167!
        Me.txtProviderName3.Left = 1.824!
        Me.txtProviderName3.Name = "txtProviderName3"
        Me.txtProviderName3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtProviderName3.Tag = ""
        Me.txtProviderName3.Text = "ProviderName3"
        Me.txtProviderName3.Top = 5.829!
        Me.txtProviderName3.Width = 2.979167!
        '
        'txtRateType3
        '
        Me.txtRateType3.CanGrow = False
        Me.txtRateType3.DataField = "RateType3"
        Me.txtRateType3.Height = 0.15625!
        Me.txtRateType3.Left = 1.9015!
        Me.txtRateType3.Name = "txtRateType3"
        Me.txtRateType3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtRateType3.Tag = ""
        Me.txtRateType3.Text = "RateType3"
        Me.txtRateType3.Top = 5.334!
        Me.txtRateType3.Width = 0.8958333!
        '
        'Label432
        '
        Me.Label432.Height = 0.1666667!
        Me.Label432.HyperLink = Nothing
        Me.Label432.Left = 1.697!
        Me.Label432.Name = "Label432"
        Me.Label432.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label432.Tag = ""
        Me.Label432.Text = "horas "
        Me.Label432.Top = 5.066834!
        Me.Label432.Width = 0.4260001!
        '
        'Label434
        '
        Me.Label434.Height = 0.1666667!
        Me.Label434.HyperLink = Nothing
        Me.Label434.Left = 2.302749!
        Me.Label434.Name = "Label434"
        Me.Label434.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label434.Tag = ""
        Me.Label434.Text = "días"
        Me.Label434.Top = 5.056966!
        Me.Label434.Width = 0.383251!
        '
        'Label436
        '
        Me.Label436.Height = 0.15625!
        Me.Label436.HyperLink = Nothing
        Me.Label436.Left = 2.862!
        Me.Label436.Name = "Label436"
        Me.Label436.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label436.Tag = ""
        Me.Label436.Text = "semanas "
        Me.Label436.Top = 5.046!
        Me.Label436.Width = 0.7430001!
        '
        'Label438
        '
        Me.Label438.Height = 0.1880002!
        Me.Label438.HyperLink = Nothing
        Me.Label438.Left = 3.801!
        Me.Label438.Name = "Label438"
        Me.Label438.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label438.Tag = ""
        Me.Label438.Text = "mes"
        Me.Label438.Top = 5.065!
        Me.Label438.Width = 0.6069998!
        '
        'CheckBox33
        '
        Me.CheckBox33.DataField = "Hours3"
        Me.CheckBox33.Height = 0.125!
        Me.CheckBox33.Left = 1.551251!
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Style = ""
        Me.CheckBox33.Text = ""
        Me.CheckBox33.Top = 5.087166!
        Me.CheckBox33.Width = 0.125!
        '
        'CheckBox34
        '
        Me.CheckBox34.DataField = "Days3"
        Me.CheckBox34.Height = 0.125!
        Me.CheckBox34.Left = 2.157!
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Style = ""
        Me.CheckBox34.Text = ""
        Me.CheckBox34.Top = 5.078!
        Me.CheckBox34.Width = 0.125!
        '
        'CheckBox35
        '
        Me.CheckBox35.DataField = "Weeks3"
        Me.CheckBox35.Height = 0.125!
        Me.CheckBox35.Left = 2.714!
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Style = ""
        Me.CheckBox35.Text = ""
        Me.CheckBox35.Top = 5.087!
        Me.CheckBox35.Width = 0.125!
        '
        'CheckBox36
        '
        Me.CheckBox36.DataField = "Months3"
        Me.CheckBox36.Height = 0.125!
        Me.CheckBox36.Left = 3.666!
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Style = ""
        Me.CheckBox36.Text = ""
        Me.CheckBox36.Top = 5.087!
        Me.CheckBox36.Width = 0.125!
        '
        'Label78
        '
        Me.Label78.Height = 0.3759998!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 0.118!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label78.Tag = ""
        Me.Label78.Text = resources.GetString("Label78.Text")
        Me.Label78.Top = 0.3400002!
        Me.Label78.Width = 7.660001!
        '
        'Label286
        '
        Me.Label286.Height = 0.6049998!
        Me.Label286.HyperLink = Nothing
        Me.Label286.Left = 0.08400001!
        Me.Label286.Name = "Label286"
        Me.Label286.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label286.Tag = ""
        Me.Label286.Text = resources.GetString("Label286.Text")
        Me.Label286.Top = 8.660001!
        Me.Label286.Width = 7.647001!
        '
        'Label79
        '
        Me.Label79.Height = 0.2520841!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.07600001!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: bold; text-alig" &
    "n: left"
        Me.Label79.Tag = ""
        Me.Label79.Text = "El cuidado de los niños que no están anotados aquí permanece igual."
        Me.Label79.Top = 8.408!
        Me.Label79.Width = 6.225!
        '
        'Label369
        '
        Me.Label369.Height = 0.2290003!
        Me.Label369.HyperLink = Nothing
        Me.Label369.Left = 0.141!
        Me.Label369.Name = "Label369"
        Me.Label369.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label369.Tag = ""
        Me.Label369.Text = "Usted tiene que avisarnos antes de cambiar proveedores de cuidado infantil,"
        Me.Label369.Top = 0.3400002!
        Me.Label369.Width = 5.299!
        '
        'Line37
        '
        Me.Line37.Height = 0.0!
        Me.Line37.Left = 1.821!
        Me.Line37.LineWeight = 0.0!
        Me.Line37.Name = "Line37"
        Me.Line37.Tag = ""
        Me.Line37.Top = 6.016583!
        Me.Line37.Width = 2.999998!
        Me.Line37.X1 = 1.821!
        Me.Line37.X2 = 4.820998!
        Me.Line37.Y1 = 6.016583!
        Me.Line37.Y2 = 6.016583!
        '
        'Label68
        '
        Me.Label68.Height = 0.2355835!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 1.568!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label68.Tag = ""
        Me.Label68.Text = "por"
        Me.Label68.Top = 3.373!
        Me.Label68.Width = 0.25!
        '
        'Label69
        '
        Me.Label69.Height = 0.1770833!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 1.599!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label69.Tag = ""
        Me.Label69.Text = "tasa"
        Me.Label69.Top = 2.769!
        Me.Label69.Width = 0.4222492!
        '
        'Label72
        '
        Me.Label72.Height = 0.1666667!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 1.759749!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label72.Tag = ""
        Me.Label72.Text = "horas "
        Me.Label72.Top = 3.080667!
        Me.Label72.Width = 0.4260001!
        '
        'Label75
        '
        Me.Label75.Height = 0.1666667!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 2.365498!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label75.Tag = ""
        Me.Label75.Text = "días"
        Me.Label75.Top = 3.070799!
        Me.Label75.Width = 0.383251!
        '
        'Label76
        '
        Me.Label76.Height = 0.15625!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 2.924749!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label76.Tag = ""
        Me.Label76.Text = "semanas "
        Me.Label76.Top = 3.059833!
        Me.Label76.Width = 0.4969999!
        '
        'Label102
        '
        Me.Label102.Height = 0.1880002!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 3.522749!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label102.Tag = ""
        Me.Label102.Text = "mes"
        Me.Label102.Top = 3.059833!
        Me.Label102.Width = 0.6069998!
        '
        'CheckBox29
        '
        Me.CheckBox29.DataField = "Hours2"
        Me.CheckBox29.Height = 0.125!
        Me.CheckBox29.Left = 1.614!
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Style = ""
        Me.CheckBox29.Text = ""
        Me.CheckBox29.Top = 3.101!
        Me.CheckBox29.Width = 0.125!
        '
        'CheckBox30
        '
        Me.CheckBox30.DataField = "Days2"
        Me.CheckBox30.Height = 0.125!
        Me.CheckBox30.Left = 2.219749!
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Style = ""
        Me.CheckBox30.Text = ""
        Me.CheckBox30.Top = 3.091833!
        Me.CheckBox30.Width = 0.125!
        '
        'CheckBox31
        '
        Me.CheckBox31.DataField = "Weeks2"
        Me.CheckBox31.Height = 0.125!
        Me.CheckBox31.Left = 2.776748!
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Style = ""
        Me.CheckBox31.Text = ""
        Me.CheckBox31.Top = 3.100833!
        Me.CheckBox31.Width = 0.125!
        '
        'CheckBox32
        '
        Me.CheckBox32.DataField = "Months2"
        Me.CheckBox32.Height = 0.125!
        Me.CheckBox32.Left = 3.387749!
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Style = ""
        Me.CheckBox32.Text = ""
        Me.CheckBox32.Top = 3.081833!
        Me.CheckBox32.Width = 0.125!
        '
        'Label73
        '
        Me.Label73.Height = 0.1666667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 1.809749!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label73.Tag = ""
        Me.Label73.Text = "horas "
        Me.Label73.Top = 1.288667!
        Me.Label73.Width = 0.4260001!
        '
        'Label74
        '
        Me.Label74.Height = 0.1666667!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 2.415497!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label74.Tag = ""
        Me.Label74.Text = "días"
        Me.Label74.Top = 1.2788!
        Me.Label74.Width = 0.383251!
        '
        'Label104
        '
        Me.Label104.Height = 0.15625!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 2.974749!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label104.Tag = ""
        Me.Label104.Text = "semanas "
        Me.Label104.Top = 1.267833!
        Me.Label104.Width = 0.7012509!
        '
        'Label105
        '
        Me.Label105.Height = 0.1880002!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 3.807!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label105.Tag = ""
        Me.Label105.Text = "mes"
        Me.Label105.Top = 1.268!
        Me.Label105.Width = 0.6069998!
        '
        'CheckBox25
        '
        Me.CheckBox25.DataField = "Hours1"
        Me.CheckBox25.Height = 0.125!
        Me.CheckBox25.Left = 1.664!
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Style = ""
        Me.CheckBox25.Text = ""
        Me.CheckBox25.Top = 1.309!
        Me.CheckBox25.Width = 0.125!
        '
        'CheckBox26
        '
        Me.CheckBox26.DataField = "Days1"
        Me.CheckBox26.Height = 0.125!
        Me.CheckBox26.Left = 2.269748!
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Style = ""
        Me.CheckBox26.Text = ""
        Me.CheckBox26.Top = 1.299834!
        Me.CheckBox26.Width = 0.125!
        '
        'CheckBox27
        '
        Me.CheckBox27.DataField = "Weeks1"
        Me.CheckBox27.Height = 0.125!
        Me.CheckBox27.Left = 2.826749!
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Style = ""
        Me.CheckBox27.Text = ""
        Me.CheckBox27.Top = 1.308834!
        Me.CheckBox27.Width = 0.125!
        '
        'CheckBox28
        '
        Me.CheckBox28.DataField = "Months1"
        Me.CheckBox28.Height = 0.125!
        Me.CheckBox28.Left = 3.672001!
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Style = ""
        Me.CheckBox28.Text = ""
        Me.CheckBox28.Top = 1.29!
        Me.CheckBox28.Width = 0.125!
        '
        'Header1
        '
        Me.Header1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtRateUnits2, Me.txtProviderName2, Me.Label5, Me.Line1, Me.Line2, Me.Label63, Me.Line55, Me.Line56, Me.Line57, Me.Line58, Me.Line59, Me.Label342, Me.Label343, Me.Label344, Me.Label345, Me.Label66, Me.Label67, Me.Label346, Me.Line72, Me.txtChildName1, Me.txtRate1, Me.txtRateUnits1, Me.txtRateTotal1, Me.txtProviderName1, Me.txtRateType1, Me.Label353, Me.Line354, Me.Line355, Me.Line356, Me.Line357, Me.Line358, Me.Label360, Me.Label361, Me.Label363, Me.Line367, Me.txtChildName2, Me.txtRate2, Me.txtRateTotal2, Me.txtRateType2, Me.Label396, Me.Line397, Me.Line398, Me.Line399, Me.Line400, Me.Line401, Me.Label402, Me.Label403, Me.Label404, Me.Label405, Me.Label406, Me.txtChildName3, Me.txtRate3, Me.txtRateUnits3, Me.txtRateTotal3, Me.txtProviderName3, Me.txtRateType3, Me.Label432, Me.Label434, Me.Label436, Me.Label438, Me.CheckBox33, Me.CheckBox34, Me.CheckBox35, Me.CheckBox36, Me.Label78, Me.Label286, Me.Label79, Me.Label369, Me.Line37, Me.Label68, Me.Label69, Me.Label72, Me.Label75, Me.Label76, Me.Label102, Me.CheckBox29, Me.CheckBox30, Me.CheckBox31, Me.CheckBox32, Me.Label73, Me.Label74, Me.Label104, Me.Label105, Me.CheckBox25, Me.CheckBox26, Me.CheckBox27, Me.CheckBox28})
        Me.Header1.DataField = "GroupCounter"
        Me.Header1.Height = 9.512!
        Me.Header1.KeepTogether = True
        Me.Header1.Name = "Header1"
        '
        'Footer1
        '
        Me.Footer1.Height = 0.01041667!
        Me.Footer1.Name = "Footer1"
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label109, Me.Label1, Me.Label8, Me.Label12, Me.Label13, Me.Label15, Me.Label26, Me.Label28, Me.Label36, Me.Label37, Me.Label39, Me.Label40, Me.Line83, Me.Label44, Me.Label46, Me.Label47, Me.Label51, Me.Line92, Me.Label53, Me.Line94, Me.Line95, Me.Line96, Me.Label54, Me.Label56, Me.Label57, Me.Line106, Me.Label110, Me.Line112, Me.Line115, Me.Line119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label131, Me.Label132, Me.Line134, Me.Line136, Me.Label137, Me.Label138, Me.Label139, Me.Label140, Me.Label141, Me.txtHearingAddress1, Me.txtHearingAddress2, Me.txtHearingCityStateZipCode, Me.txtLocalLegalAidAddress1, Me.txtLocalLegalAidAddress, Me.txtLocalLegalAidCityStateZipCode, Me.CheckBox18, Me.CheckBox19, Me.CheckBox20, Me.CheckBox21, Me.CheckBox22, Me.CheckBox23, Me.CheckBox24, Me.Label64, Me.Label84, Me.Label86, Me.Label88, Me.Label90, Me.Label92, Me.Line3, Me.Line107, Me.Line111, Me.Line113, Me.Line114, Me.Line11, Me.Line12, Me.Line135, Me.Line133, Me.Label94})
        Me.ReportFooter1.Height = 8.956!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'Label109
        '
        Me.Label109.Height = 0.1670003!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 0.243!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label109.Tag = ""
        Me.Label109.Text = "Nombre de la persona cuyos beneficios fueron denegados, cambiados, o descontinua" &
    "dos"
        Me.Label109.Top = 6.258!
        Me.Label109.Width = 4.067333!
        '
        'Label1
        '
        Me.Label1.Height = 0.25!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.085!
        Me.Label1.Name = "Label1"

    End Sub

End Class
