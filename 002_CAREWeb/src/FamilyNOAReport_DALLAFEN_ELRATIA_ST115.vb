Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIA_ST115))
        Me.txtChildName1.Left = 4.719!
        Me.txtChildName1.Name = "txtChildName1"
        Me.txtChildName1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtChildName1.Tag = ""
        Me.txtChildName1.Text = "ChildName1"
        Me.txtChildName1.Top = 3.458!
        Me.txtChildName1.Width = 2.96875!
        '
        'txtProviderZipCode2
        '
        Me.txtProviderZipCode2.DataField = "ProviderZipCode2"
        Me.txtProviderZipCode2.Height = 0.1354167!
        Me.txtProviderZipCode2.Left = 6.770833!
        Me.txtProviderZipCode2.Name = "txtProviderZipCode2"
        Me.txtProviderZipCode2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtProviderZipCode2.Tag = ""
        Me.txtProviderZipCode2.Text = "=FormatField([ProviderZipCode2],""ZipCode"")"
        Me.txtProviderZipCode2.Top = 6.489583!
        Me.txtProviderZipCode2.Width = 0.9375!
        '
        'txtProviderCityState2
        '
        Me.txtProviderCityState2.DataField = "ProviderCityState2"
        Me.txtProviderCityState2.Height = 0.1354167!
        Me.txtProviderCityState2.Left = 4.927083!
        Me.txtProviderCityState2.Name = "txtProviderCityState2"
        Me.txtProviderCityState2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderCityState2.Tag = ""
        Me.txtProviderCityState2.Text = "ProviderCityState2"
        Me.txtProviderCityState2.Top = 6.489583!
        Me.txtProviderCityState2.Width = 1.530556!
        '
        'txtProviderStreetAddress2
        '
        Me.txtProviderStreetAddress2.DataField = "ProviderStreetAddress2"
        Me.txtProviderStreetAddress2.Height = 0.1354167!
        Me.txtProviderStreetAddress2.Left = 4.927083!
        Me.txtProviderStreetAddress2.Name = "txtProviderStreetAddress2"
        Me.txtProviderStreetAddress2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderStreetAddress2.Tag = ""
        Me.txtProviderStreetAddress2.Text = "ProviderStreetAddress2"
        Me.txtProviderStreetAddress2.Top = 6.302083!
        Me.txtProviderStreetAddress2.Width = 2.78125!
        '
        'txtProviderName2
        '
        Me.txtProviderName2.DataField = "ProviderName2"
        Me.txtProviderName2.Height = 0.1354167!
        Me.txtProviderName2.Left = 4.927083!
        Me.txtProviderName2.Name = "txtProviderName2"
        Me.txtProviderName2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderName2.Tag = ""
        Me.txtProviderName2.Text = "ProviderName2"
        Me.txtProviderName2.Top = 6.114583!
        Me.txtProviderName2.Width = 2.78125!
        '
        'txtProviderZip1
        '
        Me.txtProviderZip1.DataField = "ProviderZipCode1"
        Me.txtProviderZip1.Height = 0.1354167!
        Me.txtProviderZip1.Left = 6.770833!
        Me.txtProviderZip1.Name = "txtProviderZip1"
        Me.txtProviderZip1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtProviderZip1.Tag = ""
        Me.txtProviderZip1.Text = "=FormatField([ProviderZipCode1],""ZipCode"")"
        Me.txtProviderZip1.Top = 4.65625!
        Me.txtProviderZip1.Width = 0.9375!
        '
        'txtProviderCity1
        '
        Me.txtProviderCity1.DataField = "ProviderCityState1"
        Me.txtProviderCity1.Height = 0.1354167!
        Me.txtProviderCity1.Left = 4.927083!
        Me.txtProviderCity1.Name = "txtProviderCity1"
        Me.txtProviderCity1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderCity1.Tag = ""
        Me.txtProviderCity1.Text = "ProviderCityState1"
        Me.txtProviderCity1.Top = 4.65625!
        Me.txtProviderCity1.Width = 1.53125!
        '
        'txtProviderAddress1
        '
        Me.txtProviderAddress1.DataField = "ProviderStreetAddress1"
        Me.txtProviderAddress1.Height = 0.1354167!
        Me.txtProviderAddress1.Left = 4.927083!
        Me.txtProviderAddress1.Name = "txtProviderAddress1"
        Me.txtProviderAddress1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderAddress1.Tag = ""
        Me.txtProviderAddress1.Text = "ProviderStreetAddress1"
        Me.txtProviderAddress1.Top = 4.46875!
        Me.txtProviderAddress1.Width = 2.78125!
        '
        'txtProviderName1
        '
        Me.txtProviderName1.DataField = "ProviderName1"
        Me.txtProviderName1.Height = 0.1354167!
        Me.txtProviderName1.Left = 4.927083!
        Me.txtProviderName1.Name = "txtProviderName1"
        Me.txtProviderName1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderName1.Tag = ""
        Me.txtProviderName1.Text = "ProviderName1"
        Me.txtProviderName1.Top = 4.28125!
        Me.txtProviderName1.Width = 2.78125!
        '
        'Label34
        '
        Me.Label34.Height = 0.1979167!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.03680556!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label34.Tag = ""
        Me.Label34.Text = "As of ____________ and until ____________ :"
        Me.Label34.Top = 3.833333!
        Me.Label34.Width = 3.75!
        '
        'Label43
        '
        Me.Label43.Height = 0.5104167!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.08333334!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Rules: These rules apply.  You may review them at your welfare office: Education C" &
    "odes: 8350-8353, 8357; Welfare and Institutions Code 11322.9, 11323.6, 11323.8 an" &
    "d 11323.4."
        Me.Label43.Top = 9.666667!
        Me.Label43.Width = 3.708333!
        '
        'Label51
        '
        Me.Label51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Height = 0.2291667!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "background-color: Silver; color: Black; font-family: Times New Roman; font-size: " &
    "12pt; font-weight: bold; text-align: center"
        Me.Label51.Tag = ""
        Me.Label51.Text = "CHILD CARE PAYMENT CHANGE"
        Me.Label51.Top = 3.458333!
        Me.Label51.Width = 3.85!
        '
        'Line53
        '
        Me.Line53.Height = 6.802083!
        Me.Line53.Left = 3.86!
        Me.Line53.LineWeight = 5.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 3.447917!
        Me.Line53.Width = 0!
        Me.Line53.X1 = 3.86!
        Me.Line53.X2 = 3.86!
        Me.Line53.Y1 = 3.447917!
        Me.Line53.Y2 = 10.25!
        '
        'Label288
        '
        Me.Label288.Height = 0.5208333!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 0.7083333!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label288.Tag = ""
        Me.Label288.Text = "The CalWORKs agency will only pay child care for the hours and days you are atten" &
    "ding your approved activity/program."
        Me.Label288.Top = 7.697917!
        Me.Label288.Width = 3.083333!
        '
        'Label290
        '
        Me.Label290.Height = 0.5208333!
        Me.Label290.HyperLink = Nothing
        Me.Label290.Left = 0.7083333!
        Me.Label290.Name = "Label290"
        Me.Label290.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label290.Tag = ""
        Me.Label290.Text = "You must tell us before you change child care providers or we may not be able to ap" &
    "prove and pay the new provider."
        Me.Label290.Top = 8.21875!
        Me.Label290.Width = 3.083333!
        '
        'Label287
        '
        Me.Label287.Height = 0.2083333!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 0.04166667!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label287.Tag = ""
        Me.Label287.Text = "Your new child care payment amount is figured on this notice."
        Me.Label287.Top = 7.489583!
        Me.Label287.Width = 3.75!
        '
        'Label271
        '
        Me.Label271.Height = 0.1770833!
        Me.Label271.HyperLink = Nothing
        Me.Label271.Left = 0.04166667!
        Me.Label271.Name = "Label271"
        Me.Label271.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label271.Tag = ""
        Me.Label271.Text = "     Your child care rate changed."
        Me.Label271.Top = 6.052083!
        Me.Label271.Width = 3.71875!
        '
        'Label273
        '
        Me.Label273.Height = 0.1770833!
        Me.Label273.HyperLink = Nothing
        Me.Label273.Left = 0.04166667!
        Me.Label273.Name = "Label273"
        Me.Label273.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label273.Tag = ""
        Me.Label273.Text = "     Your child care provider changed."
        Me.Label273.Top = 6.229167!
        Me.Label273.Width = 3.71875!
        '
        'Label293
        '
        Me.Label293.Height = 0.1666667!
        Me.Label293.HyperLink = Nothing
        Me.Label293.Left = 0.04166667!
        Me.Label293.Name = "Label293"
        Me.Label293.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label293.Tag = ""
        Me.Label293.Text = "HERE'S WHY:"
        Me.Label293.Top = 5.885417!
        Me.Label293.Width = 3.708333!
        '
        'Label294
        '
        Me.Label294.Height = 0.1770833!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 0.04166667!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label294.Tag = ""
        Me.Label294.Text = "     Your child's age has changed."
        Me.Label294.Top = 6.40625!
        Me.Label294.Width = 3.71875!
        '
        'Label296
        '
        Me.Label296.Height = 0.1770833!
        Me.Label296.HyperLink = Nothing
        Me.Label296.Left = 0.04166667!
        Me.Label296.Name = "Label296"
        Me.Label296.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label296.Tag = ""
        Me.Label296.Text = "     Your child care hours changed."
        Me.Label296.Top = 6.583333!
        Me.Label296.Width = 3.71875!
        '
        'Label298
        '
        Me.Label298.Height = 0.1770833!
        Me.Label298.HyperLink = Nothing
        Me.Label298.Left = 0.04166667!
        Me.Label298.Name = "Label298"
        Me.Label298.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label298.Tag = ""
        Me.Label298.Text = "     The State of California changed payment limits."
        Me.Label298.Top = 6.760417!
        Me.Label298.Width = 3.71875!
        '
        'Label300
        '
        Me.Label300.Height = 0.1770833!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 0.04166667!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = "     You asked for this change."
        Me.Label300.Top = 6.9375!
        Me.Label300.Width = 3.708333!
        '
        'Label302
        '
        Me.Label302.Height = 0.1875!
        Me.Label302.HyperLink = Nothing
        Me.Label302.Left = 0.03680556!
        Me.Label302.Name = "Label302"
        Me.Label302.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label302.Tag = ""
        Me.Label302.Text = "     Our agency has changed the payment amount for child care from"
        Me.Label302.Top = 4.114583!
        Me.Label302.Width = 3.875!
        '
        'Label305
        '
        Me.Label305.Height = 0.1875!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 1.026389!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label305.Tag = ""
        Me.Label305.Text = "per"
        Me.Label305.Top = 4.302083!
        Me.Label305.Width = 0.2395833!
        '
        'Label306
        '
        Me.Label306.Height = 0.1875!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 1.849306!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label306.Tag = ""
        Me.Label306.Text = "to $"
        Me.Label306.Top = 4.302083!
        Me.Label306.Width = 0.2708333!
        '
        'Label307
        '
        Me.Label307.Height = 0.1875!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 2.995139!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label307.Tag = ""
        Me.Label307.Text = "per"
        Me.Label307.Top = 4.302083!
        Me.Label307.Width = 0.2395833!
        '
        'Label308
        '
        Me.Label308.Height = 0.21875!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0.04166667!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label308.Tag = ""
        Me.Label308.Text = "     Our agency has changed your payment method for CalWORKs "
        Me.Label308.Top = 4.75!
        Me.Label308.Width = 3.73!
        '
        'Label310
        '
        Me.Label310.Height = 0.1770833!
        Me.Label310.HyperLink = Nothing
        Me.Label310.Left = 0.04166667!
        Me.Label310.Name = "Label310"
        Me.Label310.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label310.Tag = ""
        Me.Label310.Text = "     Your child care provider has been changed.  Your CalWORKs "
        Me.Label310.Top = 5.208333!
        Me.Label310.Width = 3.739583!
        '
        'txtRateOld1
        '
        Me.txtRateOld1.DataField = "RateOld1"
        Me.txtRateOld1.Height = 0.1875!
        Me.txtRateOld1.Left = 0.1513889!
        Me.txtRateOld1.Name = "txtRateOld1"
        Me.txtRateOld1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtRateOld1.Tag = "Source=RateOld;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtRateOld1.Text = "RateOld1"
        Me.txtRateOld1.Top = 4.302083!
        Me.txtRateOld1.Width = 0.8333333!
        '
        'txtRateTypeOld1
        '
        Me.txtRateTypeOld1.DataField = "RateTypeOld1"
        Me.txtRateTypeOld1.Height = 0.1875!
        Me.txtRateTypeOld1.Left = 1.265972!
        Me.txtRateTypeOld1.Name = "txtRateTypeOld1"
        Me.txtRateTypeOld1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtRateTypeOld1.Tag = "Source=RateTypeOld;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtRateTypeOld1.Text = "RateTypeOld1"
        Me.txtRateTypeOld1.Top = 4.302083!
        Me.txtRateTypeOld1.Width = 0.5520833!
        '
        'txtRateNew1
        '
        Me.txtRateNew1.DataField = "RateNew1"
        Me.txtRateNew1.Height = 0.1875!
        Me.txtRateNew1.Left = 2.120139!
        Me.txtRateNew1.Name = "txtRateNew1"
        Me.txtRateNew1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtRateNew1.Tag = "Source=RateNew;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtRateNew1.Text = "RateNew1"
        Me.txtRateNew1.Top = 4.302083!
        Me.txtRateNew1.Width = 0.8333333!
        '
        'txtRateTypeNew1
        '
        Me.txtRateTypeNew1.DataField = "RateTypeNew1"
        Me.txtRateTypeNew1.Height = 0.1875!
        Me.txtRateTypeNew1.Left = 3.234722!
        Me.txtRateTypeNew1.Name = "txtRateTypeNew1"
        Me.txtRateTypeNew1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtRateTypeNew1.Tag = "Source=RateTypeNew;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtRateTypeNew1.Text = "RateTypeNew1"
        Me.txtRateTypeNew1.Top = 4.302083!
        Me.txtRateTypeNew1.Width = 0.5520833!
        '
        'Label316
        '
        Me.Label316.Height = 0.1770833!
        Me.Label316.HyperLink = Nothing
        Me.Label316.Left = 0.04166667!
        Me.Label316.Name = "Label316"
        Me.Label316.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label316.Tag = ""
        Me.Label316.Text = "child care from"
        Me.Label316.Top = 4.96875!
        Me.Label316.Width = 0.8958333!
        '
        'txtPaymentMethodOld
        '
        Me.txtPaymentMethodOld.DataField = "PaymentMethodOld"
        Me.txtPaymentMethodOld.Height = 0.1770833!
        Me.txtPaymentMethodOld.Left = 0.9375!
        Me.txtPaymentMethodOld.Name = "txtPaymentMethodOld"
        Me.txtPaymentMethodOld.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtPaymentMethodOld.Tag = "Source=PaymentMethodOld;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtPaymentMethodOld.Text = "PaymentMethodOld"
        Me.txtPaymentMethodOld.Top = 4.96875!
        Me.txtPaymentMethodOld.Width = 0.8333333!
        '
        'Label317
        '
        Me.Label317.Height = 0.1770833!
        Me.Label317.HyperLink = Nothing
        Me.Label317.Left = 1.770833!
        Me.Label317.Name = "Label317"
        Me.Label317.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label317.Tag = ""
        Me.Label317.Text = "to"
        Me.Label317.Top = 4.96875!
        Me.Label317.Width = 0.1666667!
        '
        'txtPaymentMethodNew
        '
        Me.txtPaymentMethodNew.DataField = "PaymentMethodNew"
        Me.txtPaymentMethodNew.Height = 0.1770833!
        Me.txtPaymentMethodNew.Left = 1.9375!
        Me.txtPaymentMethodNew.Name = "txtPaymentMethodNew"
        Me.txtPaymentMethodNew.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtPaymentMethodNew.Tag = "Source=PaymentMethodNew;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtPaymentMethodNew.Text = "PaymentMethodNew"
        Me.txtPaymentMethodNew.Top = 4.96875!
        Me.txtPaymentMethodNew.Width = 0.8333333!
        '
        'txtOtherDescription
        '
        Me.txtOtherDescription.DataField = "OtherDescription"
        Me.txtOtherDescription.Height = 0.1770833!
        Me.txtOtherDescription.Left = 0.5833333!
        Me.txtOtherDescription.Name = "txtOtherDescription"
        Me.txtOtherDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtOtherDescription.Tag = "Source=OtherDescription;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtOtherDescription.Text = "OtherDescription"
        Me.txtOtherDescription.Top = 7.114583!
        Me.txtOtherDescription.Width = 3.166667!
        '
        'Label318
        '
        Me.Label318.Height = 0.1666667!
        Me.Label318.HyperLink = Nothing
        Me.Label318.Left = 0.04166667!
        Me.Label318.Name = "Label318"
        Me.Label318.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label318.Tag = ""
        Me.Label318.Text = "child care at"
        Me.Label318.Top = 5.385417!
        Me.Label318.Width = 0.7291667!
        '
        'Label319
        '
        Me.Label319.Height = 0.1770833!
        Me.Label319.HyperLink = Nothing
        Me.Label319.Left = 0.04166667!
        Me.Label319.Name = "Label319"
        Me.Label319.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label319.Tag = ""
        Me.Label319.Text = " Payment for"
        Me.Label319.Top = 5.552083!
        Me.Label319.Width = 0.78125!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 0.7708333!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtProviderName.Tag = "Source=ProviderName;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 5.385417!
        Me.txtProviderName.Width = 0.8333333!
        '
        'Label320
        '
        Me.Label320.Height = 0.1666667!
        Me.Label320.HyperLink = Nothing
        Me.Label320.Left = 1.604167!
        Me.Label320.Name = "Label320"
        Me.Label320.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label320.Tag = ""
        Me.Label320.Text = "has been paid through"
        Me.Label320.Top = 5.385417!
        Me.Label320.Width = 1.291667!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 2.895833!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = resources.GetString("txtStopDate.OutputFormat")
        Me.txtStopDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtStopDate.Tag = "Source=StopDate;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 5.385417!
        Me.txtStopDate.Width = 0.8333333!
        '
        'Label321
        '
        Me.Label321.Height = 0.1770833!
        Me.Label321.HyperLink = Nothing
        Me.Label321.Left = 2.458333!
        Me.Label321.Name = "Label321"
        Me.Label321.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label321.Tag = ""
        Me.Label321.Text = " starts after that date."
        Me.Label321.Top = 5.552083!
        Me.Label321.Width = 1.208333!
        '
        'txtProviderNameNew
        '
        Me.txtProviderNameNew.DataField = "ProviderNameNew"
        Me.txtProviderNameNew.Height = 0.1770833!
        Me.txtProviderNameNew.Left = 0.8229167!
        Me.txtProviderNameNew.Name = "txtProviderNameNew"
        Me.txtProviderNameNew.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " normal; text-align: left"
        Me.txtProviderNameNew.Tag = "Source=ProviderNameNew;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtProviderNameNew.Text = "ProviderNameNew"
        Me.txtProviderNameNew.Top = 5.552083!
        Me.txtProviderNameNew.Width = 1.635417!
        '
        'Line328
        '
        Me.Line328.Height = 0!
        Me.Line328.Left = 0.1513889!
        Me.Line328.LineWeight = 0!
        Me.Line328.Name = "Line328"
        Me.Line328.Tag = ""
        Me.Line328.Top = 4.489583!
        Me.Line328.Width = 0.8541671!
        Me.Line328.X1 = 0.1513889!
        Me.Line328.X2 = 1.005556!
        Me.Line328.Y1 = 4.489583!
        Me.Line328.Y2 = 4.489583!
        '
        'Line329
        '
        Me.Line329.Height = 0!
        Me.Line329.Left = 1.286806!
        Me.Line329.LineWeight = 0!
        Me.Line329.Name = "Line329"
        Me.Line329.Tag = ""
        Me.Line329.Top = 4.489583!
        Me.Line329.Width = 0.5!
        Me.Line329.X1 = 1.286806!
        Me.Line329.X2 = 1.786806!
        Me.Line329.Y1 = 4.489583!
        Me.Line329.Y2 = 4.489583!
        '
        'Line330
        '
        Me.Line330.Height = 0!
        Me.Line330.Left = 2.161806!
        Me.Line330.LineWeight = 0!
        Me.Line330.Name = "Line330"
        Me.Line330.Tag = ""
        Me.Line330.Top = 4.489583!
        Me.Line330.Width = 0.7916658!
        Me.Line330.X1 = 2.161806!
        Me.Line330.X2 = 2.953472!
        Me.Line330.Y1 = 4.489583!
        Me.Line330.Y2 = 4.489583!
        '
        'Line331
        '
        Me.Line331.Height = 0!
        Me.Line331.Left = 3.245139!
        Me.Line331.LineWeight = 0!
        Me.Line331.Name = "Line331"
        Me.Line331.Tag = ""
        Me.Line331.Top = 4.489583!
        Me.Line331.Width = 0.5416672!
        Me.Line331.X1 = 3.245139!
        Me.Line331.X2 = 3.786806!
        Me.Line331.Y1 = 4.489583!
        Me.Line331.Y2 = 4.489583!
        '
        'Line332
        '
        Me.Line332.Height = 0!
        Me.Line332.Left = 0.9583333!
        Me.Line332.LineWeight = 0!
        Me.Line332.Name = "Line332"
        Me.Line332.Tag = ""
        Me.Line332.Top = 5.145833!
        Me.Line332.Width = 0.8124997!
        Me.Line332.X1 = 0.9583333!
        Me.Line332.X2 = 1.770833!
        Me.Line332.Y1 = 5.145833!
        Me.Line332.Y2 = 5.145833!
        '
        'Line333
        '
        Me.Line333.Height = 0!
        Me.Line333.Left = 1.916667!
        Me.Line333.LineWeight = 0!
        Me.Line333.Name = "Line333"
        Me.Line333.Tag = ""
        Me.Line333.Top = 5.145833!
        Me.Line333.Width = 0.875!
        Me.Line333.X1 = 1.916667!
        Me.Line333.X2 = 2.791667!
        Me.Line333.Y1 = 5.145833!
        Me.Line333.Y2 = 5.145833!
        '
        'Line334
        '
        Me.Line334.Height = 0!
        Me.Line334.Left = 0.78125!
        Me.Line334.LineWeight = 0!
        Me.Line334.Name = "Line334"
        Me.Line334.Tag = ""
        Me.Line334.Top = 5.541667!
        Me.Line334.Width = 0.833333!
        Me.Line334.X1 = 0.78125!
        Me.Line334.X2 = 1.614583!
        Me.Line334.Y1 = 5.541667!
        Me.Line334.Y2 = 5.541667!
        '
        'Line335
        '
        Me.Line335.Height = 0!
        Me.Line335.Left = 2.90625!
        Me.Line335.LineWeight = 0!
        Me.Line335.Name = "Line335"
        Me.Line335.Tag = ""
        Me.Line335.Top = 5.541667!
        Me.Line335.Width = 0.8125!
        Me.Line335.X1 = 2.90625!
        Me.Line335.X2 = 3.71875!
        Me.Line335.Y1 = 5.541667!
        Me.Line335.Y2 = 5.541667!
        '
        'Line336
        '
        Me.Line336.Height = 0!
        Me.Line336.Left = 0.8333333!
        Me.Line336.LineWeight = 0!
        Me.Line336.Name = "Line336"
        Me.Line336.Tag = ""
        Me.Line336.Top = 5.729167!
        Me.Line336.Width = 1.625!
        Me.Line336.X1 = 0.8333333!
        Me.Line336.X2 = 2.458333!
        Me.Line336.Y1 = 5.729167!
        Me.Line336.Y2 = 5.729167!
        '
        'Line337
        '
        Me.Line337.Height = 0!
        Me.Line337.Left = 0.5833333!
        Me.Line337.LineWeight = 0!
        Me.Line337.Name = "Line337"
        Me.Line337.Tag = ""
        Me.Line337.Top = 7.291667!
        Me.Line337.Width = 3.166667!
        Me.Line337.X1 = 0.5833333!
        Me.Line337.X2 = 3.75!
        Me.Line337.Y1 = 7.291667!
        Me.Line337.Y2 = 7.291667!
        '
        'Label285
        '
        Me.Label285.Height = 0.1770833!
        Me.Label285.HyperLink = Nothing
        Me.Label285.Left = 4.0!
        Me.Label285.Name = "Label285"
        Me.Label285.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label285.Tag = ""
        Me.Label285.Text = "Child care for children not listed here stays the same."
        Me.Label285.Top = 9.666667!
        Me.Label285.Width = 3.739583!
        '
        'Label286
        '
        Me.Label286.Height = 0.34375!
        Me.Label286.HyperLink = Nothing
        Me.Label286.Left = 4.0!
        Me.Label286.Name = "Label286"
        Me.Label286.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label286.Tag = ""
        Me.Label286.Text = "The rate is what your child care provider charges or the State California child car" &
    "e limit, whichever is lower."
        Me.Label286.Top = 9.833333!
        Me.Label286.Width = 3.739583!
        '
        'Label54
        '
        Me.Label54.Height = 0.2083333!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 4.010417!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Child(ren):"
        Me.Label54.Top = 3.447917!
        Me.Label54.Width = 0.625!
        '
        'Line55
        '
        Me.Line55.Height = 0!
        Me.Line55.Left = 4.677083!
        Me.Line55.LineWeight = 0!
        Me.Line55.Name = "Line55"
        Me.Line55.Tag = ""
        Me.Line55.Top = 3.614583!
        Me.Line55.Width = 3.041667!
        Me.Line55.X1 = 4.677083!
        Me.Line55.X2 = 7.71875!
        Me.Line55.Y1 = 3.614583!
        Me.Line55.Y2 = 3.614583!
        '
        'Line56
        '
        Me.Line56.Height = 0!
        Me.Line56.Left = 4.677083!
        Me.Line56.LineWeight = 0!
        Me.Line56.Name = "Line56"
        Me.Line56.Tag = ""
        Me.Line56.Top = 3.822917!
        Me.Line56.Width = 0.770834!
        Me.Line56.X1 = 4.677083!
        Me.Line56.X2 = 5.447917!
        Me.Line56.Y1 = 3.822917!
        Me.Line56.Y2 = 3.822917!
        '
        'Line57
        '
        Me.Line57.Height = 0!
        Me.Line57.Left = 4.677083!
        Me.Line57.LineWeight = 0!
        Me.Line57.Name = "Line57"
        Me.Line57.Tag = ""
        Me.Line57.Top = 4.010417!
        Me.Line57.Width = 0.770834!
        Me.Line57.X1 = 4.677083!
        Me.Line57.X2 = 5.447917!
        Me.Line57.Y1 = 4.010417!
        Me.Line57.Y2 = 4.010417!
        '
        'Line58
        '
        Me.Line58.Height = 0!
        Me.Line58.Left = 4.677083!
        Me.Line58.LineWeight = 0!
        Me.Line58.Name = "Line58"
        Me.Line58.Tag = ""
        Me.Line58.Top = 4.197917!
        Me.Line58.Width = 0.770834!
        Me.Line58.X1 = 4.677083!
        Me.Line58.X2 = 5.447917!
        Me.Line58.Y1 = 4.197917!
        Me.Line58.Y2 = 4.197917!
        '
        'Line59
        '
        Me.Line59.Height = 0!
        Me.Line59.Left = 5.75!
        Me.Line59.LineWeight = 0!
        Me.Line59.Name = "Line59"
        Me.Line59.Tag = ""
        Me.Line59.Top = 4.197917!
        Me.Line59.Width = 0.96875!
        Me.Line59.X1 = 5.75!
        Me.Line59.X2 = 6.71875!
        Me.Line59.Y1 = 4.197917!
        Me.Line59.Y2 = 4.197917!
        '
        'Label342
        '
        Me.Label342.Height = 0.1770833!
        Me.Label342.HyperLink = Nothing
        Me.Label342.Left = 5.447917!
        Me.Label342.Name = "Label342"
        Me.Label342.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label342.Tag = ""
        Me.Label342.Text = "per"
        Me.Label342.Top = 4.0625!
        Me.Label342.Width = 0.25!
        '
        'Label343
        '
        Me.Label343.Height = 0.2083333!
        Me.Label343.HyperLink = Nothing
        Me.Label343.Left = 4.510417!
        Me.Label343.Name = "Label343"
        Me.Label343.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label343.Tag = ""
        Me.Label343.Text = "$"
        Me.Label343.Top = 3.65625!
        Me.Label343.Width = 0.125!
        '
        'Label344
        '
        Me.Label344.Height = 0.1979167!
        Me.Label344.HyperLink = Nothing
        Me.Label344.Left = 4.177083!
        Me.Label344.Name = "Label344"
        Me.Label344.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label344.Tag = ""
        Me.Label344.Text = "X"
        Me.Label344.Top = 3.864583!
        Me.Label344.Width = 0.1666667!
        '
        'Label345
        '
        Me.Label345.Height = 0.1979167!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 4.177083!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label345.Tag = ""
        Me.Label345.Text = "="
        Me.Label345.Top = 4.052083!
        Me.Label345.Width = 0.1666667!
        '
        'Label64
        '
        Me.Label64.Height = 0.2083333!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 4.510417!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label64.Tag = ""
        Me.Label64.Text = "$"
        Me.Label64.Top = 4.03125!
        Me.Label64.Width = 0.125!
        '
        'Label65
        '
        Me.Label65.Height = 0.1770833!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 5.479167!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label65.Tag = ""
        Me.Label65.Text = "rate"
        Me.Label65.Top = 3.6875!
        Me.Label65.Width = 0.2708333!
        '
        'Label346
        '
        Me.Label346.Height = 0.1875!
        Me.Label346.HyperLink = Nothing
        Me.Label346.Left = 4.010417!
        Me.Label346.Name = "Label346"
        Me.Label346.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label346.Tag = ""
        Me.Label346.Text = "Provider Name:"
        Me.Label346.Top = 4.260417!
        Me.Label346.Width = 0.9166667!
        '
        'Label347
        '
        Me.Label347.Height = 0.1875!
        Me.Label347.HyperLink = Nothing
        Me.Label347.Left = 4.010417!
        Me.Label347.Name = "Label347"
        Me.Label347.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label347.Tag = ""
        Me.Label347.Text = "Address:"
        Me.Label347.Top = 4.447917!
        Me.Label347.Width = 0.875!
        '
        'Label70
        '
        Me.Label70.Height = 0.1875!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 4.010417!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label70.Tag = ""
        Me.Label70.Text = "City:"
        Me.Label70.Top = 4.635417!
        Me.Label70.Width = 0.875!
        '
        'Label71
        '
        Me.Label71.Height = 0.1979167!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 4.010417!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label71.Tag = ""
        Me.Label71.Text = "Care Type:"
        Me.Label71.Top = 4.822917!
        Me.Label71.Width = 0.875!
        '
        'Line72
        '
        Me.Line72.Height = 0!
        Me.Line72.Left = 4.927083!
        Me.Line72.LineWeight = 0!
        Me.Line72.Name = "Line72"
        Me.Line72.Tag = ""
    End Sub

End Class
