Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST115))
        '
        'Label288
        '
        Me.Label288.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label288.Tag = ""
        Me.Label288.Text = "La agencia de CalWORKs solamente pagará por las horas y dias que Ud. haya asistid" &
    "o a su Programa/Actividad Aprovada."
        Me.Label288.Top = 7.916667!
        Me.Label288.Width = 3.5!
        '
        'Label290
        '
        Me.Label290.Height = 0.5208333!
        Me.Label290.HyperLink = Nothing
        Me.Label290.Left = 0.2916667!
        Me.Label290.Name = "Label290"
        Me.Label290.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label290.Tag = ""
        Me.Label290.Text = "Usted debe informarnos antes de cambiar su Proveedor de Cuidado Infantil o de lo " &
    "contrario no podremos ni aprobar ni pagar por servicios."
        Me.Label290.Top = 8.28125!
        Me.Label290.Width = 3.5!
        '
        'lbl30Days2
        '
        Me.lbl30Days2.Height = 0.3958333!
        Me.lbl30Days2.HyperLink = Nothing
        Me.lbl30Days2.Left = 0.08333334!
        Me.lbl30Days2.Name = "lbl30Days2"
        Me.lbl30Days2.Style = "color: Black; font-family: Times New Roman; font-size: 26pt; font-weight: bold; te" &
    "xt-align: left"
        Me.lbl30Days2.Tag = ""
        Me.lbl30Days2.Text = "."
        Me.lbl30Days2.Top = 8.052083!
        Me.lbl30Days2.Width = 0.125!
        '
        'Label287
        '
        Me.Label287.Height = 0.3229167!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 0.04166667!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label287.Tag = ""
        Me.Label287.Text = "Su nueva tarifa de pago ha sido calculada y aparece en esta notificación."
        Me.Label287.Top = 7.59375!
        Me.Label287.Width = 3.75!
        '
        'Label271
        '
        Me.Label271.Height = 0.1770833!
        Me.Label271.HyperLink = Nothing
        Me.Label271.Left = 0.04166667!
        Me.Label271.Name = "Label271"
        Me.Label271.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label271.Tag = ""
        Me.Label271.Text = "     Su tarifa por concepto de Cuidado Infantil ha cambiado."
        Me.Label271.Top = 6.3125!
        Me.Label271.Width = 3.75!
        '
        'Label273
        '
        Me.Label273.Height = 0.1770833!
        Me.Label273.HyperLink = Nothing
        Me.Label273.Left = 0.04166667!
        Me.Label273.Name = "Label273"
        Me.Label273.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label273.Tag = ""
        Me.Label273.Text = "     Su Proveedor de Cuidado Infantil ha cambiado."
        Me.Label273.Top = 6.489583!
        Me.Label273.Width = 3.75!
        '
        'Label291
        '
        Me.Label291.Height = 0.1979167!
        Me.Label291.HyperLink = Nothing
        Me.Label291.Left = 0.04166667!
        Me.Label291.Name = "Label291"
        Me.Label291.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label291.Tag = ""
        Me.Label291.Text = "     Otro:"
        Me.Label291.Top = 7.375!
        Me.Label291.Width = 0.5!
        '
        'Label293
        '
        Me.Label293.Height = 0.15625!
        Me.Label293.HyperLink = Nothing
        Me.Label293.Left = 0.04166667!
        Me.Label293.Name = "Label293"
        Me.Label293.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label293.Tag = ""
        Me.Label293.Text = "ESTA ES LA RAZON:"
        Me.Label293.Top = 6.15625!
        Me.Label293.Width = 3.75!
        '
        'Label294
        '
        Me.Label294.Height = 0.1770833!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 0.04166667!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label294.Tag = ""
        Me.Label294.Text = "     La edad de su niño ha cambiado."
        Me.Label294.Top = 6.666667!
        Me.Label294.Width = 3.75!
        '
        'Label296
        '
        Me.Label296.Height = 0.1770833!
        Me.Label296.HyperLink = Nothing
        Me.Label296.Left = 0.04166667!
        Me.Label296.Name = "Label296"
        Me.Label296.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label296.Tag = ""
        Me.Label296.Text = "     Sus horas de Cuidado Infantil han cambiado."
        Me.Label296.Top = 6.84375!
        Me.Label296.Width = 3.75!
        '
        'Label298
        '
        Me.Label298.Height = 0.1770833!
        Me.Label298.HyperLink = Nothing
        Me.Label298.Left = 0.04166667!
        Me.Label298.Name = "Label298"
        Me.Label298.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label298.Tag = ""
        Me.Label298.Text = "     El Estado de California ha cambiado los limites de pago."
        Me.Label298.Top = 7.020833!
        Me.Label298.Width = 3.75!
        '
        'Label300
        '
        Me.Label300.Height = 0.1770833!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 0.04166667!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label300.Tag = ""
        Me.Label300.Text = "     Usted ha pedido ese cambio."
        Me.Label300.Top = 7.197917!
        Me.Label300.Width = 3.75!
        '
        'Label302
        '
        Me.Label302.Height = 0.3229167!
        Me.Label302.HyperLink = Nothing
        Me.Label302.Left = 0.04166667!
        Me.Label302.Name = "Label302"
        Me.Label302.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label302.Tag = ""
        Me.Label302.Text = "     Nuestra agencia ha cambiado la cantidad del pago para Servicios de Cuidado Inf" &
    "antil de"
        Me.Label302.Top = 4.21875!
        Me.Label302.Width = 3.75!
        '
        'Label304
        '
        Me.Label304.Height = 0.1770833!
        Me.Label304.HyperLink = Nothing
        Me.Label304.Left = 0.04166667!
        Me.Label304.Name = "Label304"
        Me.Label304.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label304.Tag = ""
        Me.Label304.Text = "$"
        Me.Label304.Top = 4.541667!
        Me.Label304.Width = 0.1354167!
        '
        'Label305
        '
        Me.Label305.Height = 0.1770833!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0.9895833!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label305.Tag = ""
        Me.Label305.Text = "por "
        Me.Label305.Top = 4.541667!
        Me.Label305.Width = 0.2916667!
        '
        'Label306
        '
        Me.Label306.Height = 0.1770833!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 1.6875!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label306.Tag = ""
        Me.Label306.Text = "a $"
        Me.Label306.Top = 4.541667!
        Me.Label306.Width = 0.25!
        '
        'Label307
        '
        Me.Label307.Height = 0.1770833!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 2.760417!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label307.Tag = ""
        Me.Label307.Text = "por "
        Me.Label307.Top = 4.541667!
        Me.Label307.Width = 0.2395833!
        '
        'Label308
        '
        Me.Label308.Height = 0.1875!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0.04166667!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label308.Tag = ""
        Me.Label308.Text = "     Nuestra agencia ha cambiado sus métodos de pago para "
        Me.Label308.Top = 4.875!
        Me.Label308.Width = 3.75!
        '
        'Label310
        '
        Me.Label310.Height = 0.1875!
        Me.Label310.HyperLink = Nothing
        Me.Label310.Left = 0.04166667!
        Me.Label310.Name = "Label310"
        Me.Label310.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label310.Tag = ""
        Me.Label310.Text = "     Su Proveedor de Cuidado Infantil ha sido cambiado.  Sus "
        Me.Label310.Top = 5.427083!
        Me.Label310.Width = 3.75!
        '
        'txtRateOld1
        '
        Me.txtRateOld1.DataField = "RateOld1"
        Me.txtRateOld1.Height = 0.1770833!
        Me.txtRateOld1.Left = 0.15625!
        Me.txtRateOld1.Name = "txtRateOld1"
        Me.txtRateOld1.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtRateOld1.Tag = "Source=RateOld;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtRateOld1.Text = "RateOld1"
        Me.txtRateOld1.Top = 4.541667!
        Me.txtRateOld1.Width = 0.8333333!
        '
        'txtRateTypeOld1
        '
        Me.txtRateTypeOld1.DataField = "RateTypeOld1"
        Me.txtRateTypeOld1.Height = 0.1770833!
        Me.txtRateTypeOld1.Left = 1.28125!
        Me.txtRateTypeOld1.Name = "txtRateTypeOld1"
        Me.txtRateTypeOld1.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtRateTypeOld1.Tag = "Source=RateTypeOld;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtRateTypeOld1.Text = "RateTypeOld1"
        Me.txtRateTypeOld1.Top = 4.541667!
        Me.txtRateTypeOld1.Width = 0.40625!
        '
        'txtPaymentMethodOld
        '
        Me.txtPaymentMethodOld.DataField = "PaymentMethodOld"
        Me.txtPaymentMethodOld.Height = 0.1875!
        Me.txtPaymentMethodOld.Left = 2.583333!
        Me.txtPaymentMethodOld.Name = "txtPaymentMethodOld"
        Me.txtPaymentMethodOld.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtPaymentMethodOld.Tag = "Source=PaymentMethodOld;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtPaymentMethodOld.Text = "PaymentMethodOld"
        Me.txtPaymentMethodOld.Top = 5.072917!
        Me.txtPaymentMethodOld.Width = 0.8333333!
        '
        'txtPaymentMethodNew
        '
        Me.txtPaymentMethodNew.DataField = "PaymentMethodNew"
        Me.txtPaymentMethodNew.Height = 0.1666667!
        Me.txtPaymentMethodNew.Left = 0.04166667!
        Me.txtPaymentMethodNew.Name = "txtPaymentMethodNew"
        Me.txtPaymentMethodNew.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtPaymentMethodNew.Tag = "Source=PaymentMethodNew;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtPaymentMethodNew.Text = "PaymentMethodNew"
        Me.txtPaymentMethodNew.Top = 5.239583!
        Me.txtPaymentMethodNew.Width = 0.75!
        '
        'Label312
        '
        Me.Label312.Height = 0.1875!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 0.04166667!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label312.Tag = ""
        Me.Label312.Text = "Servicios de Cuidado Infantil CalWORKs de"
        Me.Label312.Top = 5.0625!
        Me.Label312.Width = 2.541667!
        '
        'txtRateNew1
        '
        Me.txtRateNew1.DataField = "RateNew1"
        Me.txtRateNew1.Height = 0.1770833!
        Me.txtRateNew1.Left = 1.9375!
        Me.txtRateNew1.Name = "txtRateNew1"
        Me.txtRateNew1.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtRateNew1.Tag = "Source=RateNew;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtRateNew1.Text = "RateNew1"
        Me.txtRateNew1.Top = 4.541667!
        Me.txtRateNew1.Width = 0.8333333!
        '
        'txtRateTypeNew1
        '
        Me.txtRateTypeNew1.DataField = "RateTypeNew1"
        Me.txtRateTypeNew1.Height = 0.1770833!
        Me.txtRateTypeNew1.Left = 3.0!
        Me.txtRateTypeNew1.Name = "txtRateTypeNew1"
        Me.txtRateTypeNew1.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtRateTypeNew1.Tag = "Source=RateTypeNew;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtRateTypeNew1.Text = "RateTypeNew1"
        Me.txtRateTypeNew1.Top = 4.541667!
        Me.txtRateTypeNew1.Width = 0.40625!
        '
        'Label315
        '
        Me.Label315.Height = 0.1875!
        Me.Label315.HyperLink = Nothing
        Me.Label315.Left = 3.458333!
        Me.Label315.Name = "Label315"
        Me.Label315.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label315.Tag = ""
        Me.Label315.Text = "a"
        Me.Label315.Top = 5.0625!
        Me.Label315.Width = 0.1145833!
        '
        'txtOtherDescription
        '
        Me.txtOtherDescription.DataField = "OtherDescription"
        Me.txtOtherDescription.Height = 0.1979167!
        Me.txtOtherDescription.Left = 0.569!
        Me.txtOtherDescription.Name = "txtOtherDescription"
        Me.txtOtherDescription.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": normal; text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode:" &
    " nowrap"
        Me.txtOtherDescription.Tag = "Source=OtherDescription;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtOtherDescription.Text = "OtherDescription"
        Me.txtOtherDescription.Top = 7.375!
        Me.txtOtherDescription.Width = 3.222667!
        '
        'Label316
        '
        Me.Label316.Height = 0.1666667!
        Me.Label316.HyperLink = Nothing
        Me.Label316.Left = 0.04166667!
        Me.Label316.Name = "Label316"
        Me.Label316.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label316.Tag = ""
        Me.Label316.Text = "Servicios de Cuidado Infantil CalWORKs en"
        Me.Label316.Top = 5.614583!
        Me.Label316.Width = 2.53125!
        '
        'Label317
        '
        Me.Label317.Height = 0.1666667!
        Me.Label317.HyperLink = Nothing
        Me.Label317.Left = 0.04166667!
        Me.Label317.Name = "Label317"
        Me.Label317.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label317.Tag = ""
        Me.Label317.Text = "han sido pagados hasta"
        Me.Label317.Top = 5.78125!
        Me.Label317.Width = 1.4375!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 2.5625!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProviderName.Tag = "Source=ProviderName;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 5.614583!
        Me.txtProviderName.Width = 1.229167!
        '
        'Label318
        '
        Me.Label318.Height = 0.1770833!
        Me.Label318.HyperLink = Nothing
        Me.Label318.Left = 1.677083!
        Me.Label318.Name = "Label318"
        Me.Label318.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label318.Tag = ""
        Me.Label318.Text = "empiezan después de esa fecha."
        Me.Label318.Top = 5.947917!
        Me.Label318.Width = 1.84375!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 1.458333!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = resources.GetString("txtStopDate.OutputFormat")
        Me.txtStopDate.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtStopDate.Tag = "Source=StopDate;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 5.78125!
        Me.txtStopDate.Width = 0.8333333!
        '
        'Label319
        '
        Me.Label319.Height = 0.1979167!
        Me.Label319.HyperLink = Nothing
        Me.Label319.Left = 2.322917!
        Me.Label319.Name = "Label319"
        Me.Label319.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " ddo-char-set: 1"
        Me.Label319.Tag = ""
        Me.Label319.Text = ".  Los pagos para "
        Me.Label319.Top = 5.78125!
        Me.Label319.Width = 1.03125!
        '
        'txtProviderNameNew
        '
        Me.txtProviderNameNew.DataField = "ProviderNameNew"
        Me.txtProviderNameNew.Height = 0.1770833!
        Me.txtProviderNameNew.Left = 0.04166667!
        Me.txtProviderNameNew.Name = "txtProviderNameNew"
        Me.txtProviderNameNew.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left;" &
    " white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProviderNameNew.Tag = "Source=ProviderNameNew;EnableMode=12;Edited=0;DataType=10;Clear=-1"
        Me.txtProviderNameNew.Text = "ProviderNameNew"
        Me.txtProviderNameNew.Top = 5.947917!
        Me.txtProviderNameNew.Width = 1.635417!
        '
        'Line329
        '
        Me.Line329.Height = 0.0!
        Me.Line329.Left = 0.1145833!
        Me.Line329.LineWeight = 0.0!
        Me.Line329.Name = "Line329"
        Me.Line329.Tag = ""
        Me.Line329.Top = 4.708333!
        Me.Line329.Width = 0.8333334!
        Me.Line329.X1 = 0.1145833!
        Me.Line329.X2 = 0.9479167!
        Me.Line329.Y1 = 4.708333!
        Me.Line329.Y2 = 4.708333!
        '
        'Line330
        '
        Me.Line330.Height = 0.0!
        Me.Line330.Left = 1.28125!
        Me.Line330.LineWeight = 0.0!
        Me.Line330.Name = "Line330"
        Me.Line330.Tag = ""
        Me.Line330.Top = 4.708333!
        Me.Line330.Width = 0.375!
        Me.Line330.X1 = 1.28125!
        Me.Line330.X2 = 1.65625!
        Me.Line330.Y1 = 4.708333!
        Me.Line330.Y2 = 4.708333!
        '
        'Line331
        '
        Me.Line331.Height = 0.0!
        Me.Line331.Left = 1.90625!
        Me.Line331.LineWeight = 0.0!
        Me.Line331.Name = "Line331"
        Me.Line331.Tag = ""
        Me.Line331.Top = 4.708333!
        Me.Line331.Width = 0.833333!
        Me.Line331.X1 = 1.90625!
        Me.Line331.X2 = 2.739583!
        Me.Line331.Y1 = 4.708333!
        Me.Line331.Y2 = 4.708333!
        '
        'Line332
        '
        Me.Line332.Height = 0.0!
        Me.Line332.Left = 2.989583!
        Me.Line332.LineWeight = 0.0!
        Me.Line332.Name = "Line332"
        Me.Line332.Tag = ""
        Me.Line332.Top = 4.708333!
        Me.Line332.Width = 0.416667!
        Me.Line332.X1 = 2.989583!
        Me.Line332.X2 = 3.40625!
        Me.Line332.Y1 = 4.708333!
        Me.Line332.Y2 = 4.708333!
        '
        'Line333
        '
        Me.Line333.Height = 0.0!
        Me.Line333.Left = 2.583333!
        Me.Line333.LineWeight = 0.0!
        Me.Line333.Name = "Line333"
        Me.Line333.Tag = ""
        Me.Line333.Top = 5.260417!
        Me.Line333.Width = 0.84375!
        Me.Line333.X1 = 2.583333!
        Me.Line333.X2 = 3.427083!
        Me.Line333.Y1 = 5.260417!
        Me.Line333.Y2 = 5.260417!
        '
        'Line334
        '
        Me.Line334.Height = 0.0!
        Me.Line334.Left = 0.04166667!
        Me.Line334.LineWeight = 0.0!
        Me.Line334.Name = "Line334"
        Me.Line334.Tag = ""
        Me.Line334.Top = 5.40625!
        Me.Line334.Width = 0.75!
        Me.Line334.X1 = 0.04166667!
        Me.Line334.X2 = 0.7916667!
        Me.Line334.Y1 = 5.40625!
        Me.Line334.Y2 = 5.40625!
        '
        'Line335
        '
        Me.Line335.Height = 0.0!
        Me.Line335.Left = 2.5625!
        Me.Line335.LineWeight = 0.0!
        Me.Line335.Name = "Line335"
        Me.Line335.Tag = ""
        Me.Line335.Top = 5.78125!
        Me.Line335.Width = 1.1875!
        Me.Line335.X1 = 2.5625!
        Me.Line335.X2 = 3.75!
        Me.Line335.Y1 = 5.78125!
        Me.Line335.Y2 = 5.78125!
        '
        'Line336
        '
        Me.Line336.Height = 0.0!
        Me.Line336.Left = 1.416667!
        Me.Line336.LineWeight = 0.0!
        Me.Line336.Name = "Line336"
        Me.Line336.Tag = ""
        Me.Line336.Top = 5.947917!
        Me.Line336.Width = 0.885416!
        Me.Line336.X1 = 1.416667!
        Me.Line336.X2 = 2.302083!
        Me.Line336.Y1 = 5.947917!
        Me.Line336.Y2 = 5.947917!
        '
        'Line337
        '
        Me.Line337.Height = 0.0!
        Me.Line337.Left = 0.05208333!
        Me.Line337.LineWeight = 0.0!
        Me.Line337.Name = "Line337"
        Me.Line337.Tag = ""
        Me.Line337.Top = 6.125!
        Me.Line337.Width = 1.625!
        Me.Line337.X1 = 0.05208333!
        Me.Line337.X2 = 1.677083!
        Me.Line337.Y1 = 6.125!
        Me.Line337.Y2 = 6.125!
        '
        'Line338
        '
        Me.Line338.Height = 0.0!
        Me.Line338.Left = 0.53125!
        Me.Line338.LineWeight = 0.0!
        Me.Line338.Name = "Line338"
        Me.Line338.Tag = ""
        Me.Line338.Top = 7.572917!
        Me.Line338.Width = 3.21875!
        Me.Line338.X1 = 0.53125!
        Me.Line338.X2 = 3.75!
        Me.Line338.Y1 = 7.572917!
        Me.Line338.Y2 = 7.572917!
        '
        'Label54
        '
        Me.Label54.Height = 0.2083333!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 4.0!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Niño(s):"
        Me.Label54.Top = 3.583333!
        Me.Label54.Width = 0.625!
        '
        'Line55
        '
        Me.Line55.Height = 0.0!
        Me.Line55.Left = 4.666667!
        Me.Line55.LineWeight = 0.0!
        Me.Line55.Name = "Line55"
        Me.Line55.Tag = ""
        Me.Line55.Top = 3.75!
        Me.Line55.Width = 3.083333!
        Me.Line55.X1 = 4.666667!
        Me.Line55.X2 = 7.75!
        Me.Line55.Y1 = 3.75!
        Me.Line55.Y2 = 3.75!
        '
        'Line56
        '
        Me.Line56.Height = 0.0!
        Me.Line56.Left = 4.666667!
        Me.Line56.LineWeight = 0.0!
        Me.Line56.Name = "Line56"
        Me.Line56.Tag = ""
        Me.Line56.Top = 3.958333!
        Me.Line56.Width = 0.770833!
        Me.Line56.X1 = 4.666667!
        Me.Line56.X2 = 5.4375!
        Me.Line56.Y1 = 3.958333!
        Me.Line56.Y2 = 3.958333!
        '
        'Line57
        '
        Me.Line57.Height = 0.0!
        Me.Line57.Left = 4.666667!
        Me.Line57.LineWeight = 0.0!
        Me.Line57.Name = "Line57"
        Me.Line57.Tag = ""
        Me.Line57.Top = 4.145833!
        Me.Line57.Width = 0.770833!
        Me.Line57.X1 = 4.666667!
        Me.Line57.X2 = 5.4375!
        Me.Line57.Y1 = 4.145833!
        Me.Line57.Y2 = 4.145833!
        '
        'Line58
        '
        Me.Line58.Height = 0.0!
        Me.Line58.Left = 4.666667!
        Me.Line58.LineWeight = 0.0!
        Me.Line58.Name = "Line58"
        Me.Line58.Tag = ""
        Me.Line58.Top = 4.333333!
        Me.Line58.Width = 0.770833!
        Me.Line58.X1 = 4.666667!
        Me.Line58.X2 = 5.4375!
        Me.Line58.Y1 = 4.333333!
        Me.Line58.Y2 = 4.333333!
        '
        'Line59
        '
        Me.Line59.Height = 0.0!
        Me.Line59.Left = 5.739583!
        Me.Line59.LineWeight = 0.0!
        Me.Line59.Name = "Line59"
        Me.Line59.Tag = ""
        Me.Line59.Top = 4.333333!
        Me.Line59.Width = 0.96875!
        Me.Line59.X1 = 5.739583!
        Me.Line59.X2 = 6.708333!
        Me.Line59.Y1 = 4.333333!
        Me.Line59.Y2 = 4.333333!
        '
        'Label339
        '
        Me.Label339.Height = 0.1770833!
        Me.Label339.HyperLink = Nothing
        Me.Label339.Left = 5.4375!
        Me.Label339.Name = "Label339"
        Me.Label339.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label339.Tag = ""
        Me.Label339.Text = "por"
        Me.Label339.Top = 4.197917!
        Me.Label339.Width = 0.25!
        '
        'Label340
        '
        Me.Label340.Height = 0.2083333!
        Me.Label340.HyperLink = Nothing
        Me.Label340.Left = 4.5!
        Me.Label340.Name = "Label340"
        Me.Label340.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label340.Tag = ""
        Me.Label340.Text = "$"
        Me.Label340.Top = 3.791667!
        Me.Label340.Width = 0.125!
        '
        'Label341
        '
        Me.Label341.Height = 0.1979167!
        Me.Label341.HyperLink = Nothing
        Me.Label341.Left = 4.166667!
        Me.Label341.Name = "Label341"
        Me.Label341.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label341.Tag = ""
        Me.Label341.Text = "X"
        Me.Label341.Top = 4.0!
        Me.Label341.Width = 0.1666667!
        '
        'Label342
        '
        Me.Label342.Height = 0.1979167!
        Me.Label342.HyperLink = Nothing
        Me.Label342.Left = 4.166667!
        Me.Label342.Name = "Label342"
        Me.Label342.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label342.Tag = ""
        Me.Label342.Text = "="
        Me.Label342.Top = 4.1875!
        Me.Label342.Width = 0.1666667!
        '
        'Label64
        '
        Me.Label64.Height = 0.2083333!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 4.5!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label64.Tag = ""
        Me.Label64.Text = "$"
        Me.Label64.Top = 4.166667!
        Me.Label64.Width = 0.125!
        '
        'Label65
        '
        Me.Label65.Height = 0.1770833!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 5.458333!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label65.Tag = ""
        Me.Label65.Text = "Tarifa"
        Me.Label65.Top = 3.791667!
        Me.Label65.Width = 0.4895833!
        '
        'Label343
        '
        Me.Label343.Height = 0.1875!
        Me.Label343.HyperLink = Nothing
        Me.Label343.Left = 4.0!
        Me.Label343.Name = "Label343"
        Me.Label343.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label343.Tag = ""
        Me.Label343.Text = "Nombre del Proveedor:"
        Me.Label343.Top = 4.395833!
        Me.Label343.Width = 1.333333!
        '
        'Label344
        '
        Me.Label344.Height = 0.1875!
        Me.Label344.HyperLink = Nothing
        Me.Label344.Left = 4.0!
        Me.Label344.Name = "Label344"
        Me.Label344.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label344.Tag = ""
        Me.Label344.Text = "Dirección:"
        Me.Label344.Top = 4.583333!
        Me.Label344.Width = 0.6666667!
        '
        'Label70
        '
        Me.Label70.Height = 0.1875!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 4.0!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label70.Tag = ""
        Me.Label70.Text = "Cíudad:"
        Me.Label70.Top = 4.770833!
        Me.Label70.Width = 0.6666667!
        '
        'Label71
        '
        Me.Label71.Height = 0.1979167!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 4.0!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label71.Tag = ""
        Me.Label71.Text = "Clase de cuidado:"
        Me.Label71.Top = 4.958333!
        Me.Label71.Width = 1.041!
        '
        'Line72
        '
        Me.Line72.Height = 0.0!
        Me.Line72.Left = 5.375!
        Me.Line72.LineWeight = 0.0!
        Me.Line72.Name = "Line72"
        Me.Line72.Tag = ""
        Me.Line72.Top = 4.5625!
        Me.Line72.Width = 2.333333!
        Me.Line72.X1 = 5.375!
        Me.Line72.X2 = 7.708333!
        Me.Line72.Y1 = 4.5625!
        Me.Line72.Y2 = 4.5625!
        '
        'Line73
        '
        Me.Line73.Height = 0.0!
        Me.Line73.Left = 4.708333!
        Me.Line73.LineWeight = 0.0!
        Me.Line73.Name = "Line73"
        Me.Line73.Tag = ""
        Me.Line73.Top = 4.75!
        Me.Line73.Width = 2.708334!
        Me.Line73.X1 = 4.708333!
        Me.Line73.X2 = 7.416667!
        Me.Line73.Y1 = 4.75!
        Me.Line73.Y2 = 4.75!
        '
        'Line74
        '
        Me.Line74.Height = 0.0!
        Me.Line74.Left = 4.708333!
        Me.Line74.LineWeight = 0.0!
        Me.Line74.Name = "Line74"
        Me.Line74.Tag = ""
        Me.Line74.Top = 4.9375!
        Me.Line74.Width = 1.520834!
        Me.Line74.X1 = 4.708333!
        Me.Line74.X2 = 6.229167!
        Me.Line74.Y1 = 4.9375!
        Me.Line74.Y2 = 4.9375!
        '
        'Label345
        '
        Me.Label345.Height = 0.2083333!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 6.25!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label345.Tag = ""
        Me.Label345.Text = "Codigo:"
        Me.Label345.Top = 4.770833!
        Me.Label345.Width = 0.4583333!
        '
        'Line76
        '
        Me.Line76.Height = 0.0!
        Me.Line76.Left = 6.729167!
        Me.Line76.LineWeight = 0.0!
        Me.Line76.Name = "Line76"
        Me.Line76.Tag = ""
        Me.Line76.Top = 4.9375!
        Me.Line76.Width = 0.979166!
        Me.Line76.X1 = 6.729167!
        Me.Line76.X2 = 7.708333!
        Me.Line76.Y1 = 4.9375!
        Me.Line76.Y2 = 4.9375!
        '
        'Label346
        '
        Me.Label346.Height = 0.1666667!
        Me.Label346.HyperLink = Nothing
        Me.Label346.Left = 5.145833!
        Me.Label346.Name = "Label346"
        Me.Label346.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label346.Tag = ""
        Me.Label346.Text = "Con licencia"
        Me.Label346.Top = 4.958333!
        Me.Label346.Width = 0.8021676!
        '
        'Label80
        '
        Me.Label80.Height = 0.1666667!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 6.114!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.Label80.Tag = ""
        Me.Label80.Text = "Cuidado Infantil en el hogar"
        Me.Label80.Top = 4.958!
        Me.Label80.Width = 1.573417!
        '
        'LicenseExempt
        '
        Me.LicenseExempt.Height = 0.1666667!
        Me.LicenseExempt.HyperLink = Nothing
        Me.LicenseExempt.Left = 5.145833!
        Me.LicenseExempt.Name = "LicenseExempt"
        Me.LicenseExempt.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.LicenseExempt.Tag = ""
        Me.LicenseExempt.Text = "Exento de licencia (Que no necesita licencia)"
        Me.LicenseExempt.Top = 5.145833!
        Me.LicenseExempt.Width = 2.562167!
        '
        'txtChildName1
        '
        Me.txtChildName1.DataField = "ChildName1"
        Me.txtChildName1.Height = 0.1354167!
        Me.txtChildName1.Left = 4.708333!
        Me.txtChildName1.Name = "txtChildName1"
        Me.txtChildName1.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.txtChildName1.Tag = ""
        Me.txtChildName1.Text = "ChildName1"
        Me.txtChildName1.Top = 3.604167!
        Me.txtChildName1.Width = 3.0!
        '
        'txtRate1
        '
        Me.txtRate1.DataField = "Rate1"
        Me.txtRate1.Height = 0.15625!
        Me.txtRate1.Left = 4.708333!
        Me.txtRate1.Name = "txtRate1"
        Me.txtRate1.OutputFormat = resources.GetString("txtRate1.OutputFormat")
        Me.txtRate1.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.txtRate1.Tag = ""
        Me.txtRate1.Text = "Rate1"
        Me.txtRate1.Top = 3.791667!
        Me.txtRate1.Width = 0.7083333!
        '
        'txtRateUnits1
        '
        Me.txtRateUnits1.DataField = "X1"
        Me.txtRateUnits1.Height = 0.15625!
        Me.txtRateUnits1.Left = 4.708333!
        Me.txtRateUnits1.Name = "txtRateUnits1"
        Me.txtRateUnits1.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.txtRateUnits1.Tag = ""
        Me.txtRateUnits1.Text = "X1"
        Me.txtRateUnits1.Top = 3.979167!
        Me.txtRateUnits1.Width = 0.7083333!
        '
        'txtRateTotal1
        '
        Me.txtRateTotal1.DataField = "Rate1"
        Me.txtRateTotal1.Height = 0.15625!
        Me.txtRateTotal1.Left = 4.708333!
        Me.txtRateTotal1.Name = "txtRateTotal1"
        Me.txtRateTotal1.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; ddo-char-set: 0"
        Me.txtRateTotal1.Tag = ""
        Me.txtRateTotal1.Text = "Rate1"
        Me.txtRateTotal1.Top = 4.166667!
        Me.txtRateTotal1.Width = 0.7083333!
        '
        'txtProviderName1
        '
        Me.txtProviderName1.DataField = "ProviderName1"
        Me.txtProviderName1.Height = 0.1354167!
        Me.txtProviderName1.Left = 5.375!
        Me.txtProviderName1.Name = "txtProviderName1"
        Me.txtProviderName1.Style = "color: Black; font-family: Times New Roman; font-size: 9.75pt; font-weight: norma" &
    "l; text-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.txtProviderName1.Tag = ""
        Me.txtProviderName1.Text = "ProviderName1"
        Me.txtProviderName1.Top = 4.416667!
        Me.txtProviderName1.Width = 2.3125!
        '
        'txtProviderAddress1
        '
        Me.txtProviderAddress1.DataField = "ProviderStreetAddress1"
    End Sub

End Class
