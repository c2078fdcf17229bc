Option Strict Off
Option Explicit On

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_DelinquentFees

    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultSpanish_DelinquentFees))
        '
        'Label656
        '
        Me.Label656.Height = 0.146!
        Me.Label656.HyperLink = Nothing
        Me.Label656.Left = 2.984!
        Me.Label656.Name = "Label656"
        Me.Label656.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label656.Tag = ""
        Me.Label656.Text = " (medio tiempo o tiempo completo)."
        Me.Label656.Top = 1.031!
        Me.Label656.Width = 1.614!
        '
        'Label1
        '
        Me.Label1.Height = 0.304!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.507!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "____________________________________________________________________________________ ."
        Me.Label1.Top = 1.723!
        Me.Label1.Width = 7.358!
        '
        'Label230
        '
        Me.Label230.Height = 0.2291667!
        Me.Label230.HyperLink = Nothing
        Me.Label230.Left = 0.04166668!
        Me.Label230.Name = "Label230"
        Me.Label230.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label230.Tag = ""
        Me.Label230.Text = "4. RAZÓN DE LA RESOLUCIÓN:"
        Me.Label230.Top = 0.04166668!
        Me.Label230.Width = 2.583333!
        '
        'Label339
        '
        Me.Label339.Height = 0.2390001!
        Me.Label339.HyperLink = Nothing
        Me.Label339.Left = 0.5!
        Me.Label339.Name = "Label339"
        Me.Label339.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label339.Tag = ""
        Me.Label339.Text = "Periodo de atraso en el pago _____________________________________________________________."
        Me.Label339.Top = 1.24!
        Me.Label339.Width = 7.364583!
        '
        'Label341
        '
        Me.Label341.Height = 0.2083333!
        Me.Label341.HyperLink = Nothing
        Me.Label341.Left = 0.5420001!
        Me.Label341.Name = "Label341"
        Me.Label341.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label341.Tag = ""
        Me.Label341.Text = "Este es su ___________   aviso de atraso en el pago."
        Me.Label341.Top = 0.333!
        Me.Label341.Width = 3.802083!
        '
        'Label345
        '
        Me.Label345.Height = 0.2083333!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 0.5520833!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label345.Tag = ""
        Me.Label345.Text = "Importe total de cuotas sin pagar ________________."
        Me.Label345.Top = 0.5729167!
        Me.Label345.Width = 3.979167!
        '
        'Label347
        '
        Me.Label347.Height = 0.2292501!
        Me.Label347.HyperLink = Nothing
        Me.Label347.Left = 0.5520833!
        Me.Label347.Name = "Label347"
        Me.Label347.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label347.Tag = ""
        Me.Label347.Text = "Cuotas mensuales para la familia   _______________________."
        Me.Label347.Top = 0.84375!
        Me.Label347.Width = 4.483917!
        '
        'Label443
        '
        Me.Label443.Height = 0.237!
        Me.Label443.HyperLink = Nothing
        Me.Label443.Left = 0.5100001!
        Me.Label443.Name = "Label443"
        Me.Label443.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label443.Tag = ""
        Me.Label443.Text = "La agencia ha adoptado la siguiente política para tratar la falta de pago de las cu" &
    "otas:  "
        Me.Label443.Top = 1.542!
        Me.Label443.Width = 7.40625!
        '
        'Label590
        '
        Me.Label590.Height = 0.2291667!
        Me.Label590.HyperLink = Nothing
        Me.Label590.Left = 0!
        Me.Label590.Name = "Label590"
        Me.Label590.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label590.Tag = ""
        Me.Label590.Text = "5. "
        Me.Label590.Top = 1.927!
        Me.Label590.Width = 0.25!
        '
        'Label591
        '
        Me.Label591.Height = 0.5625!
        Me.Label591.HyperLink = Nothing
        Me.Label591.Left = 0.2083333!
        Me.Label591.Name = "Label591"
        Me.Label591.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label591.Tag = ""
        Me.Label591.Text = resources.GetString("Label591.Text")
        Me.Label591.Top = 1.927!
        Me.Label591.Width = 7.791667!
        '
        'txtPScDay
        '
        Me.txtPScDay.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtPScDay.DataField = "FamilyFeeRate"
        Me.txtPScDay.Height = 0.1666667!
        Me.txtPScDay.Left = 2.984!
        Me.txtPScDay.Name = "txtPScDay"
        Me.txtPScDay.OutputFormat = resources.GetString("txtPScDay.OutputFormat")
        Me.txtPScDay.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtPScDay.Tag = ""
        Me.txtPScDay.Text = "FamilyFeeRate"
        Me.txtPScDay.Top = 0.842!
        Me.txtPScDay.Width = 1.776!
        '
        'DelinqFeesPolicySpanish
        '
        Me.DelinqFeesPolicySpanish.CanGrow = False
        Me.DelinqFeesPolicySpanish.DataField = "DelinqFeesPolicySpanish"
        Me.DelinqFeesPolicySpanish.Height = 0.15!
        Me.DelinqFeesPolicySpanish.Left = 0.552!
        Me.DelinqFeesPolicySpanish.Name = "DelinqFeesPolicySpanish"
        Me.DelinqFeesPolicySpanish.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-" &
    "wrap-mode: nowrap"
        Me.DelinqFeesPolicySpanish.Tag = ""
        Me.DelinqFeesPolicySpanish.Text = "DelinqFeesPolicySpanish"
        Me.DelinqFeesPolicySpanish.Top = 1.733!
        Me.DelinqFeesPolicySpanish.Width = 7.01!
        '
        'txtNotice
        '
        Me.txtNotice.DataField = "DelinquencyNotice"
        Me.txtNotice.Height = 0.1666667!
        Me.txtNotice.Left = 1.302!
        Me.txtNotice.Name = "txtNotice"
        Me.txtNotice.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtNotice.Tag = ""
        Me.txtNotice.Text = "DelinquencyNotice"
        Me.txtNotice.Top = 0.322!
        Me.txtNotice.Width = 0.96875!
        '
        'txtUnpaidFees
        '
        Me.txtUnpaidFees.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtUnpaidFees.DataField = "TotalAmountUnpaid"
        Me.txtUnpaidFees.Height = 0.1666667!
        Me.txtUnpaidFees.Left = 2.833!
        Me.txtUnpaidFees.Name = "txtUnpaidFees"
        Me.txtUnpaidFees.OutputFormat = resources.GetString("txtUnpaidFees.OutputFormat")
        Me.txtUnpaidFees.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtUnpaidFees.Tag = ""
        Me.txtUnpaidFees.Text = "TotalAmountUnpaid"
        Me.txtUnpaidFees.Top = 0.563!
        Me.txtUnpaidFees.Width = 1.250333!
        '
        'txtDelinquencyPeriod
        '
        Me.txtDelinquencyPeriod.CanGrow = False
        Me.txtDelinquencyPeriod.DataField = "DelinquencyPeriod"
        Me.txtDelinquencyPeriod.Height = 0.1666667!
        Me.txtDelinquencyPeriod.Left = 2.542!
        Me.txtDelinquencyPeriod.Name = "txtDelinquencyPeriod"
        Me.txtDelinquencyPeriod.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtDelinquencyPeriod.Tag = ""
        Me.txtDelinquencyPeriod.Text = "DelinquencyPeriod"
        Me.txtDelinquencyPeriod.Top = 1.238!
        Me.txtDelinquencyPeriod.Width = 5.291!
        '
        'txtFamilyID_FeeHeader
        '
        Me.txtFamilyID_FeeHeader.DataField = "FamilyID"
        Me.txtFamilyID_FeeHeader.Height = 0.1666667!
        Me.txtFamilyID_FeeHeader.Left = 5.322917!
        Me.txtFamilyID_FeeHeader.Name = "txtFamilyID_FeeHeader"
        Me.txtFamilyID_FeeHeader.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtFamilyID_FeeHeader.Tag = ""
        Me.txtFamilyID_FeeHeader.Text = "FamilyID"
        Me.txtFamilyID_FeeHeader.Top = 0.03125!
        Me.txtFamilyID_FeeHeader.Visible = False
        Me.txtFamilyID_FeeHeader.Width = 0.375!
        '
        'txtEffectiveDate_FeeHeader
        '
        Me.txtEffectiveDate_FeeHeader.DataField = "EffectiveDate"
        Me.txtEffectiveDate_FeeHeader.Height = 0.1666667!
        Me.txtEffectiveDate_FeeHeader.Left = 5.78125!
        Me.txtEffectiveDate_FeeHeader.Name = "txtEffectiveDate_FeeHeader"
        Me.txtEffectiveDate_FeeHeader.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtEffectiveDate_FeeHeader.Tag = ""
        Me.txtEffectiveDate_FeeHeader.Text = "EffectiveDate"
        Me.txtEffectiveDate_FeeHeader.Top = 0.03125!
        Me.txtEffectiveDate_FeeHeader.Visible = False
        Me.txtEffectiveDate_FeeHeader.Width = 0.375!
        '
        'Label549
        '
        Me.Label549.Height = 0.5!
        Me.Label549.HyperLink = Nothing
        Me.Label549.Left = 0.1459999!
        Me.Label549.Name = "Label549"
        Me.Label549.Style = "color: Black; font-size: 30pt; font-weight: bold; text-align: center"
        Me.Label549.Tag = ""
        Me.Label549.Text = "."
        Me.Label549.Top = 0.042!
        Me.Label549.Width = 0.34375!
        '
        'Label592
        '
        Me.Label592.Height = 0.5!
        Me.Label592.HyperLink = Nothing
        Me.Label592.Left = 0.1459999!
        Me.Label592.Name = "Label592"
        Me.Label592.Style = "color: Black; font-size: 30pt; font-weight: bold; text-align: center"
        Me.Label592.Tag = ""
        Me.Label592.Text = "."
        Me.Label592.Top = 0.2920001!
        Me.Label592.Width = 0.34375!
        '
        'Label593
        '
        Me.Label593.Height = 0.5!
        Me.Label593.HyperLink = Nothing
        Me.Label593.Left = 0.146!
        Me.Label593.Name = "Label593"
        Me.Label593.Style = "color: Black; font-size: 30pt; font-weight: bold; text-align: center"
        Me.Label593.Tag = ""
        Me.Label593.Text = "."
        Me.Label593.Top = 0.573!
        Me.Label593.Width = 0.34375!
        '
        'Label594
        '
        Me.Label594.Height = 0.5!
        Me.Label594.HyperLink = Nothing
        Me.Label594.Left = 0.1459999!
        Me.Label594.Name = "Label594"
        Me.Label594.Style = "color: Black; font-size: 30pt; font-weight: bold; text-align: center"
        Me.Label594.Tag = ""
        Me.Label594.Text = "."
        Me.Label594.Top = 0.979!
        Me.Label594.Width = 0.34375!
        '
        'Label595
        '
        Me.Label595.Height = 0.466667!
        Me.Label595.HyperLink = Nothing
        Me.Label595.Left = 0.146!
        Me.Label595.Name = "Label595"
        Me.Label595.Style = "color: Black; font-size: 30pt; font-weight: bold; text-align: center"
        Me.Label595.Tag = ""
        Me.Label595.Text = "."
        Me.Label595.Top = 1.312!
        Me.Label595.Width = 0.34375!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label227, Me.NOAText})
        Me.GroupHeader3.Height = 0.4986109!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'Label227
        '
        Me.Label227.Height = 0.1979167!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 0.0!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label227.Tag = ""
        Me.Label227.Text = "6. INFORMACIÓN ADICIONAL: "
        Me.Label227.Top = 0!
        Me.Label227.Width = 5.416667!
        '
        'NOAText
        '
        Me.NOAText.CanGrow = False
        Me.NOAText.DataField = "NOAText"
        Me.NOAText.Height = 0.2902778!
        Me.NOAText.Left = 0.04166668!
        Me.NOAText.Name = "NOAText"
        Me.NOAText.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.NOAText.Tag = ""
        Me.NOAText.Text = "NOAText"
        Me.NOAText.Top = 0.2083333!
        Me.NOAText.Width = 7.958333!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0.0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label716, Me.Line591, Me.Line592, Me.Line593, Me.Label717, Me.Text595, Me.Label596, Me.Label597, Me.Text598, Me.Label599, Me.Label601, Me.Label603, Me.Label605, Me.Label607, Me.Label608, Me.Label609, Me.Line610, Me.Line611, Me.Label718, Me.Line703, Me.GivenDate, Me.MailedDate, Me.Line1, Me.chckMail, Me.CheckBox21})
        Me.GroupHeader4.Height = 1.125!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'Label716
        '
        Me.Label716.Height = 0.2083333!
        Me.Label716.HyperLink = Nothing
        Me.Label716.Left = 0!
        Me.Label716.Name = "Label716"
        Me.Label716.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label716.Tag = ""
        Me.Label716.Text = "7. EXPEDICIÓN DE AVISO:"
        Me.Label716.Top = 0.07291666!
        Me.Label716.Width = 2.833333!
        '
        'Line591
        '
        Me.Line591.Height = 0.0!
        Me.Line591.Left = 0.125!
        Me.Line591.LineWeight = 0.0!
        Me.Line591.Name = "Line591"
        Me.Line591.Tag = ""
        Me.Line591.Top = 0.71875!
        Me.Line591.Width = 1.036806!
        Me.Line591.X1 = 0.125!
        Me.Line591.X2 = 1.161806!
        Me.Line591.Y1 = 0.71875!
        Me.Line591.Y2 = 0.71875!
        '
        'Line592
        '
        Me.Line592.Height = 0.0!
        Me.Line592.Left = 1.65625!
        Me.Line592.LineWeight = 0.0!
        Me.Line592.Name = "Line592"
        Me.Line592.Tag = ""
        Me.Line592.Top = 0.53125!
        Me.Line592.Width = 0.75!
        Me.Line592.X1 = 1.65625!
        Me.Line592.X2 = 2.40625!
        Me.Line592.Y1 = 0.53125!
        Me.Line592.Y2 = 0.53125!
        '
        'Line593
        '
        Me.Line593.Height = 0.0!
        Me.Line593.Left = 3.21875!
        Me.Line593.LineWeight = 0.0!
        Me.Line593.Name = "Line593"
        Me.Line593.Tag = ""
        Me.Line593.Top = 0.7180555!
        Me.Line593.Width = 1.429861!
        Me.Line593.X1 = 3.21875!
        Me.Line593.X2 = 4.648611!
        Me.Line593.Y1 = 0.7180555!
        Me.Line593.Y2 = 0.7180555!
        '
        'Label717
        '
        Me.Label717.Height = 0.1666667!
        Me.Label717.HyperLink = Nothing
        Me.Label717.Left = 6.583333!
        Me.Label717.Name = "Label717"
        Me.Label717.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label717.Tag = ""
        Me.Label717.Text = "Family ID:"
        Me.Label717.Top = 0.9583333!
        Me.Label717.Width = 0.59375!
        '
        'Text595
        '
        Me.Text595.DataField = "FamilyID"
        Me.Text595.Height = 0.1666667!
        Me.Text595.Left = 7.1875!
        Me.Text595.Name = "Text595"
        Me.Text595.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.Text595.Tag = ""
        Me.Text595.Text = "FamilyID"
        Me.Text595.Top = 0.9583333!
        Me.Text595.Width = 0.7083333!
        '
        'Label596
        '
        Me.Label596.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.[Solid]
        Me.Label596.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.[Solid]
        Me.Label596.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.[Solid]
        Me.Label596.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.[Solid]
        Me.Label596.Height = 0.6243055!
        Me.Label596.HyperLink = Nothing
        Me.Label596.Left = 2.958333!
        Me.Label596.Name = "Label596"
        Me.Label596.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label596.Tag = ""
        Me.Label596.Text = "  "
        Me.Label596.Top = 0.2798611!
        Me.Label596.Width = 4.875!
        '
        'Label597
        '
        Me.Label597.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.[Solid]
        Me.Label597.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.[Solid]
        Me.Label597.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.[Solid]
        Me.Label597.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.[Solid]
        Me.Label597.Height = 0.625!
        Me.Label597.HyperLink = Nothing
        Me.Label597.Left = 0.0!
        Me.Label597.Name = "Label597"
        Me.Label597.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label597.Tag = ""
        Me.Label597.Text = "  "
        Me.Label597.Top = 0.2798611!
        Me.Label597.Width = 2.958333!
        '
        'Text598
        '
        Me.Text598.CanGrow = False
        Me.Text598.DataField = "TrackingNumber"
        Me.Text598.Height = 0.1666667!
        Me.Text598.Left = 3.219!
        Me.Text598.Name = "Text598"
        Me.Text598.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text598.Tag = ""
        Me.Text598.Text = "TrackingNumber"
        Me.Text598.Top = 0.532!
        Me.Text598.Width = 1.375!
        '
        'Label599
        '
        Me.Label599.Height = 0.1458333!
        Me.Label599.HyperLink = Nothing
        Me.Label599.Left = 0.1145833!
        Me.Label599.Name = "Label599"
        Me.Label599.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label599.Tag = ""
        Me.Label599.Text = "Iniciales del padre/madre     "
        Me.Label599.Top = 0.71875!
        Me.Label599.Width = 1.260417!
        '
        'Label601
        '
        Me.Label601.Height = 0.1458333!
        Me.Label601.HyperLink = Nothing
        Me.Label601.Left = 3.229167!
        Me.Label601.Name = "Label601"
        Me.Label601.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label601.Tag = ""
        Me.Label601.Text = "No. de rastreo (si fuera aplicable)           "
        Me.Label601.Top = 0.7291667!
        Me.Label601.Width = 1.53125!
        '
        'Label603
        '
        Me.Label603.Height = 0.15625!
        Me.Label603.HyperLink = Nothing
        Me.Label603.Left = 0.2395833!
        Me.Label603.Name = "Label603"
        Me.Label603.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label603.Tag = ""
        Me.Label603.Text = "Se entregó al padre/madre: "
        Me.Label603.Top = 0.3645833!
        Me.Label603.Width = 1.447917!
        '
        'Label605
        '
        Me.Label605.Height = 0.15625!
        Me.Label605.HyperLink = Nothing
        Me.Label605.Left = 3.364583!
        Me.Label605.Name = "Label605"
        Me.Label605.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label605.Tag = ""
        Me.Label605.Text = "Se envió por correo al padre/madre : "
        Me.Label605.Top = 0.3645833!
        Me.Label605.Width = 1.90625!
        '
        'Label607
        '
        Me.Label607.Height = 0.15625!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 5.489583!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label607.Tag = ""
        Me.Label607.Text = "Fecha"
        Me.Label607.Top = 0.5104167!
        Me.Label607.Width = 0.4166667!
        '
        'Label608
        '
        Me.Label608.Height = 0.125!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 1.854167!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label608.Tag = ""
        Me.Label608.Text = "Fecha"
        Me.Label608.Top = 0.5208333!
        Me.Label608.Width = 0.4166666!
        '
        'Label609
        '
        Me.Label609.Height = 0.1458333!
        Me.Label609.HyperLink = Nothing
        Me.Label609.Left = 1.9375!
        Me.Label609.Name = "Label609"
        Me.Label609.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label609.Tag = ""
        Me.Label609.Text = "Iniciales de la agencia "
        Me.Label609.Top = 0.7395833!
        Me.Label609.Width = 1.020833!
        '
        'Line610
        '
        Me.Line610.Height = 0.0!
        Me.Line610.Left = 1.916667!
        Me.Line610.LineWeight = 0.0!
        Me.Line610.Name = "Line610"
        Me.Line610.Tag = ""
        Me.Line610.Top = 0.71875!
        Me.Line610.Width = 0.905555!
        Me.Line610.X1 = 1.916667!
        Me.Line610.X2 = 2.822222!
        Me.Line610.Y1 = 0.71875!
        Me.Line610.Y2 = 0.71875!
        '
        'Line611
        '
        Me.Line611.Height = 0.0!
        Me.Line611.Left = 5.25!
        Me.Line611.LineWeight = 0.0!
        Me.Line611.Name = "Line611"
        Me.Line611.Tag = ""
        Me.Line611.Top = 0.53125!
        Me.Line611.Width = 0.75!
        Me.Line611.X1 = 5.25!
        Me.Line611.X2 = 6.0!
        Me.Line611.Y1 = 0.53125!
        Me.Line611.Y2 = 0.53125!
        '
        'Label718
        '
        Me.Label718.Height = 0.1458333!
        Me.Label718.HyperLink = Nothing
        Me.Label718.Left = 6.635417!
        Me.Label718.Name = "Label718"
        Me.Label718.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label718.Tag = ""
        Me.Label718.Text = "Iniciales de la agencia "
        Me.Label718.Top = 0.7291667!
        Me.Label718.Width = 1.020833!
        '
        'Line703
        '
        Me.Line703.Height = 0.0!
        Me.Line703.Left = 6.614583!
        Me.Line703.LineWeight = 0.0!
        Me.Line703.Name = "Line703"
        Me.Line703.Tag = ""
        Me.Line703.Top = 0.71875!
        Me.Line703.Width = 0.9055562!
        Me.Line703.X1 = 6.614583!
        Me.Line703.X2 = 7.520139!
        Me.Line703.Y1 = 0.71875!
        Me.Line703.Y2 = 0.71875!
        '
        'GivenDate
        '
        Me.GivenDate.Height = 0.1666667!
        Me.GivenDate.Left = 1.760417!
        Me.GivenDate.Name = "GivenDate"
        Me.GivenDate.OutputFormat = resources.GetString("GivenDate.OutputFormat")
        Me.GivenDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.GivenDate.Tag = ""
        Me.GivenDate.Text = Nothing
        Me.GivenDate.Top = 0.3541667!
        Me.GivenDate.Width = 0.7083333!
        '
        'MailedDate
        '
        Me.MailedDate.Height = 0.1666667!
        Me.MailedDate.Left = 5.34375!
        Me.MailedDate.Name = "MailedDate"
        Me.MailedDate.OutputFormat = resources.GetString("MailedDate.OutputFormat")
        Me.MailedDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.MailedDate.Tag = ""
        Me.MailedDate.Text = Nothing
        Me.MailedDate.Top = 0.3541667!
        Me.MailedDate.Width = 0.7083335!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.125!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.719!
        Me.Line1.Width = 0.905556!
        Me.Line1.X1 = 0.125!
        Me.Line1.X2 = 1.030556!
        Me.Line1.Y1 = 0.719!
        Me.Line1.Y2 = 0.719!
        '
        'chckMail
        '
        Me.chckMail.DataField = ""
        Me.chckMail.Height = 0.1667!
        Me.chckMail.Left = 3.188!
        Me.chckMail.Name = "chckMail"
        Me.chckMail.Style = "color: Black"
        Me.chckMail.Text = "CheckBox1"
        Me.chckMail.Top = 0.344!
        Me.chckMail.Width = 0.1806!
        '
        'CheckBox21
        '
        Me.CheckBox21.DataField = "Given"
        Me.CheckBox21.Height = 0.1667!
        Me.CheckBox21.Left = 0.06200004!
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Style = ""
        Me.CheckBox21.Text = "CheckBox1"
        Me.CheckBox21.Top = 0.354!
        Me.CheckBox21.Width = 0.1806!
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0.0!
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label530, Me.Label480, Me.Label277, Me.Label279, Me.Label447, Me.Label448, Me.Label449, Me.Label450, Me.Label453, Me.Label389, Me.Label280, Me.Label281, Me.Label283, Me.Label285, Me.Label287, Me.Label288, Me.Label289, Me.Label297, Me.Box298, Me.Label300, Me.Label301, Me.Label305, Me.Label306, Me.Label307, Me.Label308, Me.Label309, Me.Text315, Me.Text317, Me.AppealsContactPhone, Me.Label321, Me.Label322, Me.Label323, Me.Label324, Me.Label325, Me.Label326, Me.Label327, Me.Label328, Me.Text332, Me.Label334, Me.Label365, Me.Line310, Me.Line311, Me.Line312, Me.Label383, Me.Label384, Me.Label385, Me.Label386, Me.Label387, Me.Label388, Me.Label390, Me.txtAgencyContact, Me.Label434, Me.Text435, Me.Label454, Me.Label455, Me.Label456, Me.Label457, Me.Label458, Me.Box459, Me.Label460, Me.Label461, Me.Line462, Me.Label463, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Label471, Me.Label472, Me.Label473, Me.Label474, Me.Label476, Me.Label478, Me.Label531, Me.Label532, Me.Label540, Me.Label548, Me.Text551, Me.HearingAgencyZip, Me.AppealsFax, Me.AppealsEmail, Me.Text558, Me.Label560, Me.HearingAgencyStreetAddress, Me.txtHearingCityStateZipCode, Me.txtAppealsContact, Me.txtHearingPhone, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox26})
        Me.GroupHeader5.Height = 10.0!
        Me.GroupHeader5.KeepTogether = True
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'Label530
        '
        Me.Label530.Height = 0.21875!
        Me.Label530.HyperLink = Nothing
        Me.Label530.Left = 0.2548611!
        Me.Label530.Name = "Label530"
        Me.Label530.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: c" &
    "enter"
        Me.Label530.Tag = ""
        Me.Label530.Text = "SÓLO PARA USO DE LA AGENCIA (FOR AGENCY USE ONLY)"
        Me.Label530.Top = 3.84375!
        Me.Label530.Width = 7.625!
        '
        'Label480
        '
        Me.Label480.Height = 0.5104167!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 0.108!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label480.Tag = ""
        Me.Label480.Text = resources.GetString("Label480.Text")
        Me.Label480.Top = 8.153001!
        Me.Label480.Width = 7.833333!
        '
        'Label277
        '
        Me.Label277.Height = 0.3229167!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 0.0!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center; text-decorat" &
    "ion: underline"
        Me.Label277.Tag = ""
        Me.Label277.Text = "INSTRUCCIONES PARA PRESENTAR UNA APELACIÓN"
        Me.Label277.Top = 0.0!
        Me.Label277.Width = 8.0!
        '
        'Label279
        '
        Me.Label279.Height = 0.7708333!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 0.1875!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label279.Tag = ""
        Me.Label279.Text = resources.GetString("Label279.Text")
        Me.Label279.Top = 0.2916667!
        Me.Label279.Width = 7.71875!
        '
        'Label447
        '
        Me.Label447.Height = 0.2604167!
        Me.Label447.HyperLink = Nothing
        Me.Label447.Left = 0.9583333!
        Me.Label447.Name = "Label447"
        Me.Label447.Style = "color: Black; font-size: 9pt; font-style: italic; font-weight: bold; text-align: l" &
    "eft; text-decoration: underline"
        Me.Label447.Tag = ""
        Me.Label447.Text = "Si no presenta una solicitud de apelación antes de  la fecha límite mencionada ante" &
    "riormente, perderá sus derechos"
        Me.Label447.Top = 0.875!
        Me.Label447.Width = 7.0!
        '
        'Label448
        '
        Me.Label448.Height = 0.2708333!
        Me.Label448.HyperLink = Nothing
        Me.Label448.Left = 0.7916667!
        Me.Label448.Name = "Label448"
        Me.Label448.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label448.Tag = ""
        Me.Label448.Text = "**"
        Me.Label448.Top = 0.8645833!
        Me.Label448.Width = 0.2083333!
        '
        'Label449
        '
        Me.Label449.Height = 0.2291667!
        Me.Label449.HyperLink = Nothing
        Me.Label449.Left = 6.958333!
        Me.Label449.Name = "Label449"
        Me.Label449.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label449.Tag = ""
        Me.Label449.Text = "**"
        Me.Label449.Top = 1.03125!
        Me.Label449.Width = 0.1770833!
        '
        'Label450
        '
        Me.Label450.Height = 0.1979167!
        Me.Label450.HyperLink = Nothing
        Me.Label450.Left = 3.322917!
        Me.Label450.Name = "Label450"
        Me.Label450.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoration" &
    ": underline"
        Me.Label450.Tag = ""
        Me.Label450.Text = "FECHA LÍMITE: "
        Me.Label450.Top = 0.5729167!
        Me.Label450.Width = 1.020833!
        '
        'Label453
        '
        Me.Label453.Height = 0.2395833!
        Me.Label453.HyperLink = Nothing
        Me.Label453.Left = 0.1875!
        Me.Label453.Name = "Label453"
        Me.Label453.Style = "color: Black; font-size: 9pt; font-style: italic; font-weight: bold; text-align: l" &
    "eft; text-decoration: underline"
        Me.Label453.Tag = ""
        Me.Label453.Text = "de apelación y la resolución entrará en vigor en la fecha que se indica en el reve" &
    "rso de este Aviso de Resolución."
        Me.Label453.Top = 1.041667!
        Me.Label453.Width = 6.770833!
        '
        'Label389
        '
        Me.Label389.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.[Solid]
        Me.Label389.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.[Solid]
        Me.Label389.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.[Solid]
        Me.Label389.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.[Solid]
        Me.Label389.Height = 0.3104167!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 0.1666667!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label389.Tag = ""
        Me.Label389.Text = "  "
        Me.Label389.Top = 3.0!
        Me.Label389.Width = 3.770139!
        '
        'Label280
        '
        Me.Label280.Height = 0.28125!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 0.0!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label280.Tag = ""
        Me.Label280.Text = "PASO 1:"
        Me.Label280.Top = 1.332!
        Me.Label280.Width = 0.65625!
        '
        'Label281
        '
        Me.Label281.Height = 0.25!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 0.6666667!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label281.Tag = ""
        Me.Label281.Text = "Para solicitar una audiencia de apelación local, llene las siguientes casillas:"
        Me.Label281.Top = 1.333333!
        Me.Label281.Width = 4.645833!
        '
        'Label283
        '
        Me.Label283.Height = 0.2291667!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 0.2395833!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label283.Tag = ""
        Me.Label283.Text = "Nombre del padre/madre:"
        Me.Label283.Top = 1.510417!
        Me.Label283.Width = 1.375!
        '
        'Label285
        '
        Me.Label285.Height = 0.2291667!
        Me.Label285.HyperLink = Nothing
        Me.Label285.Left = 0.2395833!
        Me.Label285.Name = "Label285"
        Me.Label285.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label285.Tag = ""
        Me.Label285.Text = "Dirección"
        Me.Label285.Top = 1.8125!
        Me.Label285.Width = 0.5416667!
        '
        'Label287
        '
        Me.Label287.Height = 0.2291667!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 6.229167!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label287.Tag = ""
        Me.Label287.Text = "Teléfono:"
        Me.Label287.Top = 1.510417!
        Me.Label287.Width = 1.333333!
        '
        'Label288
        '
        Me.Label288.Height = 0.21875!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 3.364583!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label288.Tag = ""
        Me.Label288.Text = "Ciudad/estado"
        Me.Label288.Top = 1.8125!
        Me.Label288.Width = 0.7708333!
        '
        'Label289
        '
        Me.Label289.Height = 0.21875!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 6.229167!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label289.Tag = ""
        Me.Label289.Text = "Código postal"
        Me.Label289.Top = 1.8125!
        Me.Label289.Width = 0.7291667!
        '
        'Label297
        '
        Me.Label297.Height = 0.3541667!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 0.2395833!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label297.Tag = ""
        Me.Label297.Text = "       Marque la casilla si tiene un representante autorizado (otra       " &
    "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       persona que asistirá a la audiencia en su nombre)."
        Me.Label297.Top = 2.989583!
        Me.Label297.Width = 3.427083!
        '
        'Box298
        '
        Me.Box298.BackColor = System.Drawing.Color.White
        Me.Box298.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.[Solid]
        Me.Box298.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.[Solid]
        Me.Box298.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.[Solid]
        Me.Box298.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.[Solid]
        Me.Box298.Height = 0.2027778!
        Me.Box298.Left = 0.2604167!
        Me.Box298.Name = "Box298"
        Me.Box298.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box298.Tag = ""
        Me.Box298.Top = 3.041667!
        Me.Box298.Width = 0.1402778!
        '
        'Label300
        '
        Me.Label300.Height = 0.2604167!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 0.0!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = "PASO 2:"
        Me.Label300.Top = 3.625!
        Me.Label300.Width = 0.59375!
        '
        'Label301
        '
        Me.Label301.Height = 0.25!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 0.5833333!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label301.Tag = ""
        Me.Label301.Text = "Haga una copia de esta página y envíela por fax o correo, o entréguela a la agenci" &
    "a usando la siguiente información:"

    End Sub

End Class
