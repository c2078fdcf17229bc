Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Approval
    Inherits SectionReport

    <Global.System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultSpanish_Approval))
        Me.txtSecondaryName.Height = 0.1666667!
        Me.txtSecondaryName.Left = 0.1458333!
        Me.txtSecondaryName.Name = "txtSecondaryName"
        Me.txtSecondaryName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtSecondaryName.Tag = ""
        Me.txtSecondaryName.Text = "SecondaryName"
        Me.txtSecondaryName.Top = 2.042917!
        Me.txtSecondaryName.Width = 3.321167!
        '
        'txtStreetAddress
        '
        Me.txtStreetAddress.DataField = "StreetAddress"
        Me.txtStreetAddress.Height = 0.1666667!
        Me.txtStreetAddress.Left = 0.1458333!
        Me.txtStreetAddress.Name = "txtStreetAddress"
        Me.txtStreetAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtStreetAddress.Tag = ""
        Me.txtStreetAddress.Text = "StreetAddress"
        Me.txtStreetAddress.Top = 2.334584!
        Me.txtStreetAddress.Width = 3.321167!
        '
        'PrimaryHomePhone
        '
        Me.PrimaryHomePhone.DataField = "PrimaryHomePhone"
        Me.PrimaryHomePhone.Height = 0.1666667!
        Me.PrimaryHomePhone.Left = 0.1458333!
        Me.PrimaryHomePhone.Name = "PrimaryHomePhone"
        Me.PrimaryHomePhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.PrimaryHomePhone.Tag = ""
        Me.PrimaryHomePhone.Text = "=FormatField([PrimaryHomePhone],""PhoneNumber"")"
        Me.PrimaryHomePhone.Top = 3.00125!
        Me.PrimaryHomePhone.Width = 1.416667!
        '
        'Label219
        '
        Me.Label219.Height = 0.2083333!
        Me.Label219.HyperLink = Nothing
        Me.Label219.Left = 0.2708333!
        Me.Label219.Name = "Label219"
        Me.Label219.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label219.Tag = ""
        Me.Label219.Text = "CalWORKs etapa 3 (C3AP)        "
        Me.Label219.Top = 4.844999!
        Me.Label219.Width = 2.25!
        '
        'Label220
        '
        Me.Label220.Height = 0.1875!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 0.04166668!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label220.Tag = ""
        Me.Label220.Text = "debe pagar sus cuotas de acuerdo a la política de cobro de cuotas de la agencia: ________________________________________"
        Me.Label220.Top = 5.897083!
        Me.Label220.Width = 7.958333!
        '
        'Line417
        '
        Me.Line417.Height = 0!
        Me.Line417.Left = 3.875!
        Me.Line417.LineWeight = 0!
        Me.Line417.Name = "Line417"
        Me.Line417.Tag = ""
        Me.Line417.Top = 3.167222!
        Me.Line417.Width = 3.75!
        Me.Line417.X1 = 3.875!
        Me.Line417.X2 = 7.625!
        Me.Line417.Y1 = 3.167222!
        Me.Line417.Y2 = 3.167222!
        '
        'Label420
        '
        Me.Label420.Height = 0.1875!
        Me.Label420.HyperLink = Nothing
        Me.Label420.Left = 0.2715278!
        Me.Label420.Name = "Label420"
        Me.Label420.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label420.Tag = ""
        Me.Label420.Text = "Pago alternativo (CAPP)             "
        Me.Label420.Top = 4.511666!
        Me.Label420.Width = 2.041667!
        '
        'Label423
        '
        Me.Label423.Height = 0.2083333!
        Me.Label423.HyperLink = Nothing
        Me.Label423.Left = 0!
        Me.Label423.Name = "Label423"
        Me.Label423.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label423.Tag = ""
        Me.Label423.Text = "Su solicitud con fecha del "
        Me.Label423.Top = 3.647084!
        Me.Label423.Width = 1.822917!
        '
        'Line163
        '
        Me.Line163.Height = 0!
        Me.Line163.Left = 3.708333!
        Me.Line163.LineWeight = 0!
        Me.Line163.Name = "Line163"
        Me.Line163.Tag = ""
        Me.Line163.Top = 4.313749!
        Me.Line163.Width = 0.75!
        Me.Line163.X1 = 3.708333!
        Me.Line163.X2 = 4.458333!
        Me.Line163.Y1 = 4.313749!
        Me.Line163.Y2 = 4.313749!
        '
        'Label431
        '
        Me.Label431.Height = 0.15625!
        Me.Label431.HyperLink = Nothing
        Me.Label431.Left = 3.9375!
        Me.Label431.Name = "Label431"
        Me.Label431.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label431.Tag = ""
        Me.Label431.Text = "Fecha"
        Me.Label431.Top = 4.324166!
        Me.Label431.Width = 0.3335006!
        '
        'Label437
        '
        Me.Label437.Height = 0.1875!
        Me.Label437.HyperLink = Nothing
        Me.Label437.Left = 4.78125!
        Me.Label437.Name = "Label437"
        Me.Label437.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label437.Tag = ""
        Me.Label437.Text = "Cuidado infantil general (CCTR)  "
        Me.Label437.Top = 4.178333!
        Me.Label437.Width = 2.083333!
        '
        'Label481
        '
        Me.Label481.Height = 0.6041667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 0.125!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label481.Tag = ""
        Me.Label481.Text = resources.GetString("Label481.Text")
        Me.Label481.Top = 0.5012503!
        Me.Label481.Width = 7.75!
        '
        'Label482
        '
        Me.Label482.Height = 0.2291667!
        Me.Label482.HyperLink = Nothing
        Me.Label482.Left = 1.947917!
        Me.Label482.Name = "Label482"
        Me.Label482.Style = "color: Black; font-size: 12pt; font-style: italic; font-weight: bold; text-align: " &
    "center"
        Me.Label482.Tag = ""
        Me.Label482.Text = "Guarde una copia de este aviso para sus registros."
        Me.Label482.Top = 1.209584!
        Me.Label482.Width = 4.09375!
        '
        'Label483
        '
        Me.Label483.Height = 0.4270833!
        Me.Label483.HyperLink = Nothing
        Me.Label483.Left = 0.09900001!
        Me.Label483.Name = "Label483"
        Me.Label483.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left"
        Me.Label483.Tag = ""
        Me.Label483.Text = resources.GetString("Label483.Text")
        Me.Label483.Top = 0.812167!
        Me.Label483.Width = 7.78125!
        '
        'Line484
        '
        Me.Line484.Height = 0!
        Me.Line484.Left = 0.125!
        Me.Line484.LineWeight = 0!
        Me.Line484.Name = "Line484"
        Me.Line484.Tag = ""
        Me.Line484.Top = 2.209584!
        Me.Line484.Width = 3.375!
        Me.Line484.X1 = 0.125!
        Me.Line484.X2 = 3.5!
        Me.Line484.Y1 = 2.209584!
        Me.Line484.Y2 = 2.209584!
        '
        'Line485
        '
        Me.Line485.Height = 0!
        Me.Line485.Left = 0.125!
        Me.Line485.LineWeight = 0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 1.917917!
        Me.Line485.Width = 3.375!
        Me.Line485.X1 = 0.125!
        Me.Line485.X2 = 3.5!
        Me.Line485.Y1 = 1.917917!
        Me.Line485.Y2 = 1.917917!
        '
        'Line486
        '
        Me.Line486.Height = 0!
        Me.Line486.Left = 0.125!
        Me.Line486.LineWeight = 0!
        Me.Line486.Name = "Line486"
        Me.Line486.Tag = ""
        Me.Line486.Top = 3.167917!
        Me.Line486.Width = 3.375!
        Me.Line486.X1 = 0.125!
        Me.Line486.X2 = 3.5!
        Me.Line486.Y1 = 3.167917!
        Me.Line486.Y2 = 3.167917!
        '
        'Line487
        '
        Me.Line487.Height = 0!
        Me.Line487.Left = 0.125!
        Me.Line487.LineWeight = 0!
        Me.Line487.Name = "Line487"
        Me.Line487.Tag = ""
        Me.Line487.Top = 2.50125!
        Me.Line487.Width = 3.375!
        Me.Line487.X1 = 0.125!
        Me.Line487.X2 = 3.5!
        Me.Line487.Y1 = 2.50125!
        Me.Line487.Y2 = 2.50125!
        '
        'Label265
        '
        Me.Label265.Height = 0.21875!
        Me.Label265.HyperLink = Nothing
        Me.Label265.Left = 0!
        Me.Label265.Name = "Label265"
        Me.Label265.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label265.Tag = ""
        Me.Label265.Text = "3. RESOLUCIÓN:"
        Me.Label265.Top = 3.459584!
        Me.Label265.Width = 1.291667!
        '
        'Label266
        '
        Me.Label266.Height = 0.1458333!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 3.875!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label266.Tag = ""
        Me.Label266.Text = "Firma del representante de la agencia autorizado                                         Fecha"
        Me.Label266.Top = 2.209584!
        Me.Label266.Width = 3.854167!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 3.895833!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 2.667917!
        Me.txtAgencyName.Width = 3.6875!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.DataField = "Specialist"
        Me.txtSpecialist.Height = 0.1666667!
        Me.txtSpecialist.Left = 3.895833!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "Specialist"
        Me.txtSpecialist.Top = 1.75125!
        Me.txtSpecialist.Width = 2.708333!
        '
        'Label497
        '
        Me.Label497.Height = 0.2083333!
        Me.Label497.HyperLink = Nothing
        Me.Label497.Left = 2.833333!
        Me.Label497.Name = "Label497"
        Me.Label497.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label497.Tag = ""
        Me.Label497.Text = "de servicios de cuidado infantil para los menores que se indican en el   "
        Me.Label497.Top = 3.647084!
        Me.Label497.Width = 4.885417!
        '
        'Label498
        '
        Me.Label498.Height = 0.2083333!
        Me.Label498.HyperLink = Nothing
        Me.Label498.Left = 0!
        Me.Label498.Name = "Label498"
        Me.Label498.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label498.Tag = ""
        Me.Label498.Text = "anexo adjunto "
        Me.Label498.Top = 3.928334!
        Me.Label498.Width = 1.166667!
        '
        'Label499
        '
        Me.Label499.Height = 0.2083333!
        Me.Label499.HyperLink = Nothing
        Me.Label499.Left = 1.072917!
        Me.Label499.Name = "Label499"
        Me.Label499.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label499.Tag = ""
        Me.Label499.Text = "ha sido aprobada. Los servicios de los programas comenzarán en las siguientes fech" &
    "as:"
        Me.Label499.Top = 3.928334!
        Me.Label499.Width = 6.333333!
        '
        'Line500
        '
        Me.Line500.Height = 0!
        Me.Line500.Left = 0.125!
        Me.Line500.LineWeight = 0!
        Me.Line500.Name = "Line500"
        Me.Line500.Tag = ""
        Me.Line500.Top = 2.834584!
        Me.Line500.Width = 3.375!
        Me.Line500.X1 = 0.125!
        Me.Line500.X2 = 3.5!
        Me.Line500.Y1 = 2.834584!
        Me.Line500.Y2 = 2.834584!
        '
        'Line501
        '
        Me.Line501.Height = 0!
        Me.Line501.Left = 0!
        Me.Line501.LineWeight = 2!
        Me.Line501.Name = "Line501"
        Me.Line501.Tag = ""
        Me.Line501.Top = 3.428334!
        Me.Line501.Width = 7.947917!
        Me.Line501.X1 = 0!
        Me.Line501.X2 = 7.947917!
        Me.Line501.Y1 = 3.428334!
        Me.Line501.Y2 = 3.428334!
        '
        'Line502
        '
        Me.Line502.Height = 0!
        Me.Line502.Left = 3.875!
        Me.Line502.LineWeight = 0!
        Me.Line502.Name = "Line502"
        Me.Line502.Tag = ""
        Me.Line502.Top = 2.833889!
        Me.Line502.Width = 3.75!
        Me.Line502.X1 = 3.875!
        Me.Line502.X2 = 7.625!
        Me.Line502.Y1 = 2.833889!
        Me.Line502.Y2 = 2.833889!
        '
        'Line503
        '
        Me.Line503.Height = 0!
        Me.Line503.Left = 3.875!
        Me.Line503.LineWeight = 0!
        Me.Line503.Name = "Line503"
        Me.Line503.Tag = ""
        Me.Line503.Top = 2.208889!
        Me.Line503.Width = 3.75!
        Me.Line503.X1 = 3.875!
        Me.Line503.X2 = 7.625!
        Me.Line503.Y1 = 2.208889!
        Me.Line503.Y2 = 2.208889!
        '
        'Line504
        '
        Me.Line504.Height = 0!
        Me.Line504.Left = 3.875!
        Me.Line504.LineWeight = 0!
        Me.Line504.Name = "Line504"
        Me.Line504.Tag = ""
        Me.Line504.Top = 1.917223!
        Me.Line504.Width = 3.75!
        Me.Line504.X1 = 3.875!
        Me.Line504.X2 = 7.625!
        Me.Line504.Y1 = 1.917223!
        Me.Line504.Y2 = 1.917223!
        '
        'Line505
        '
        Me.Line505.Height = 0!
        Me.Line505.Left = 3.875!
        Me.Line505.LineWeight = 0!
        Me.Line505.Name = "Line505"
        Me.Line505.Tag = ""
        Me.Line505.Top = 2.50125!
        Me.Line505.Width = 3.75!
        Me.Line505.X1 = 3.875!
        Me.Line505.X2 = 7.625!
        Me.Line505.Y1 = 2.50125!
        Me.Line505.Y2 = 2.50125!
        '
        'Label506
        '
        Me.Label506.Height = 0.1458333!
        Me.Label506.HyperLink = Nothing
        Me.Label506.Left = 3.875!
        Me.Label506.Name = "Label506"
        Me.Label506.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label506.Tag = ""
        Me.Label506.Text = "Nombre de la agencia"
        Me.Label506.Top = 2.834584!
        Me.Label506.Width = 1.542!
        '
        'Label507
        '
        Me.Label507.Height = 0.1458333!
        Me.Label507.HyperLink = Nothing
        Me.Label507.Left = 3.875!
        Me.Label507.Name = "Label507"
        Me.Label507.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label507.Tag = ""
        Me.Label507.Text = "Teléfono de la agencia"
        Me.Label507.Top = 2.522167!
        Me.Label507.Width = 1.437!
        '
        'Label508
        '
        Me.Label508.Height = 0.1666667!
        Me.Label508.HyperLink = Nothing
        Me.Label508.Left = 3.875!
        Me.Label508.Name = "Label508"
        Me.Label508.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label508.Tag = ""
        Me.Label508.Text = "Nombre del representante de la agencia autorizado"
        Me.Label508.Top = 1.917917!
        Me.Label508.Width = 2.427001!
        '
        'Line509
        '
        Me.Line509.Height = 0!
        Me.Line509.Left = 2.84375!
        Me.Line509.LineWeight = 0!
        Me.Line509.Name = "Line509"
        Me.Line509.Tag = ""
        Me.Line509.Top = 4.647083!
        Me.Line509.Width = 0.75!
        Me.Line509.X1 = 2.84375!
        Me.Line509.X2 = 3.59375!
        Me.Line509.Y1 = 4.647083!
        Me.Line509.Y2 = 4.647083!
        '
        'Label510
        '
        Me.Label510.Height = 0.15625!
        Me.Label510.HyperLink = Nothing
        Me.Label510.Left = 3.072917!
        Me.Label510.Name = "Label510"
        Me.Label510.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label510.Tag = ""
        Me.Label510.Text = "Fecha"
        Me.Label510.Top = 4.647083!
        Me.Label510.Width = 0.354083!
        '
        'Line511
        '
        Me.Line511.Height = 0!
        Me.Line511.Left = 2.84375!
        Me.Line511.LineWeight = 0!
        Me.Line511.Name = "Line511"
        Me.Line511.Tag = ""
        Me.Line511.Top = 4.979723!
        Me.Line511.Width = 0.75!
        Me.Line511.X1 = 2.84375!
        Me.Line511.X2 = 3.59375!
        Me.Line511.Y1 = 4.979723!
        Me.Line511.Y2 = 4.979723!
        '
        'Label512
        '
        Me.Label512.Height = 0.15625!
        Me.Label512.HyperLink = Nothing
        Me.Label512.Left = 3.072917!
        Me.Label512.Name = "Label512"
        Me.Label512.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label512.Tag = ""
        Me.Label512.Text = "Fecha"
        Me.Label512.Top = 4.980416!
        Me.Label512.Width = 0.354083!
        '
        'Label513
        '
        Me.Label513.Height = 0.2083333!
        Me.Label513.HyperLink = Nothing
        Me.Label513.Left = 4.78125!
        Me.Label513.Name = "Label513"
        Me.Label513.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label513.Tag = ""
        Me.Label513.Text = "CalWORKs etapa 2 (C2AP)   "
        Me.Label513.Top = 4.511666!
        Me.Label513.Width = 1.875!
        '
        'Label514
        '
        Me.Label514.Height = 0.27!
        Me.Label514.HyperLink = Nothing
        Me.Label514.Left = 4.781!
        Me.Label514.Name = "Label514"
        Me.Label514.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label514.Tag = ""
        Me.Label514.Text = "OTRO _________________________________"
        Me.Label514.Top = 4.866166!
        Me.Label514.Width = 3.198!
        '
        'Line520
        '
        Me.Line520.Height = 0!
        Me.Line520.Left = 7.010417!
        Me.Line520.LineWeight = 0!
        Me.Line520.Name = "Line520"
        Me.Line520.Tag = ""
        Me.Line520.Top = 4.313749!
        Me.Line520.Width = 0.75!
        Me.Line520.X1 = 7.010417!
        Me.Line520.X2 = 7.760417!
        Me.Line520.Y1 = 4.313749!
        Me.Line520.Y2 = 4.313749!
        '
        'Label521
        '
        Me.Label521.Height = 0.15625!
        Me.Label521.HyperLink = Nothing
        Me.Label521.Left = 7.177001!
        Me.Label521.Name = "Label521"
        Me.Label521.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label521.Tag = ""
        Me.Label521.Text = "Fecha"
        Me.Label521.Top = 4.324166!
        Me.Label521.Width = 0.354249!
        '
        'Line522
        '
        Me.Line522.Height = 0!
        Me.Line522.Left = 7.010417!
        Me.Line522.LineWeight = 0!
        Me.Line522.Name = "Line522"
        Me.Line522.Tag = ""
        Me.Line522.Top = 4.647083!
        Me.Line522.Width = 0.75!
        Me.Line522.X1 = 7.010417!
        Me.Line522.X2 = 7.760417!
        Me.Line522.Y1 = 4.647083!
        Me.Line522.Y2 = 4.647083!
        '
        'Label523
        '
        Me.Label523.Height = 0.15625!
        Me.Label523.HyperLink = Nothing
        Me.Label523.Left = 7.239583!
        Me.Label523.Name = "Label523"
        Me.Label523.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label523.Tag = ""
        Me.Label523.Text = "Fecha"
        Me.Label523.Top = 4.647083!
        Me.Label523.Width = 0.3224174!
        '
        'Label524
        '
        Me.Label524.Height = 0.34375!
        Me.Label524.HyperLink = Nothing
        Me.Label524.Left = 0.0625!
        Me.Label524.Name = "Label524"
        Me.Label524.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label524.Tag = ""
        Me.Label524.Text = "Usted tiene una cuota de familia mensual de  _________________  basada en un tamaño de familia de _______ y un ingreso  familiar de _____________ ."
        Me.Label524.Top = 5.167916!
        Me.Label524.Width = 7.8755!
        '
        'Label525
        '
        Me.Label525.Height = 0.15625!
        Me.Label525.HyperLink = Nothing
        Me.Label525.Left = 0.934!
        Me.Label525.Name = "Label525"
        Me.Label525.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label525.Tag = ""
        Me.Label525.Text = "Ingreso mensual"
        Me.Label525.Top = 5.502!
        Me.Label525.Width = 0.7708333!
        '
        'Label527
        '
        Me.Label527.Height = 0.15625!
        Me.Label527.HyperLink = Nothing
        Me.Label527.Left = 3.787!
        Me.Label527.Name = "Label527"
        Me.Label527.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label527.Tag = ""
        Me.Label527.Text = "Pago"
        Me.Label527.Top = 5.772166!
        Me.Label527.Width = 0.4583333!
        '
        'Label528
        '
        Me.Label528.Height = 0.1458333!
        Me.Label528.HyperLink = Nothing
        Me.Label528.Left = 5.762!
        Me.Label528.Name = "Label528"
        Me.Label528.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label528.Tag = ""
        Me.Label528.Text = "Fecha de entrada en vigor"
        Me.Label528.Top = 5.761167!
        Me.Label528.Width = 1.166667!
        '
        'txtPTfee
        '
        Me.txtPTfee.CanGrow = False
        Me.txtPTfee.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtPTfee.DataField = "FamilyFee"
        Me.txtPTfee.Height = 0.1666667!
        Me.txtPTfee.Left = 2.927!
        Me.txtPTfee.Name = "txtPTfee"
        Me.txtPTfee.OutputFormat = resources.GetString("txtPTfee.OutputFormat")
        Me.txtPTfee.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtPTfee.Tag = ""
        Me.txtPTfee.Text = "FamilyFee"
        Me.txtPTfee.Top = 5.156167!
        Me.txtPTfee.Width = 1.213!
        '
        'AgencyCityStateZip
        '
        Me.AgencyCityStateZip.DataField = "AgencyCityStateZip"
        Me.AgencyCityStateZip.Height = 0.1666667!
        Me.AgencyCityStateZip.Left = 3.896!
        Me.AgencyCityStateZip.Name = "AgencyCityStateZip"
        Me.AgencyCityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.AgencyCityStateZip.Tag = ""
        Me.AgencyCityStateZip.Text = "=[AgencyStreetAddress]+', '+[AgencyCityState]+' '+FormatField([AgencyZip],""ZipCo" &
    "de"")"
        Me.AgencyCityStateZip.Top = 2.980167!
        Me.AgencyCityStateZip.Width = 3.916667!
        '
        'CityStateZip
        '
        Me.CityStateZip.DataField = "CityStateZip"
        Me.CityStateZip.Height = 0.1666667!
        Me.CityStateZip.Left = 0.125!
        Me.CityStateZip.Name = "CityStateZip"
        Me.CityStateZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.CityStateZip.Tag = ""
        Me.CityStateZip.Text = "=[CityState]+' '+FormatField([ZipCode],""ZipCode"")"
        Me.CityStateZip.Top = 2.647167!
        Me.CityStateZip.Width = 3.342!
        '
        'AgencyPhone
        '
        Me.AgencyPhone.DataField = "AgencyPhone"
        Me.AgencyPhone.Height = 0.1352782!
        Me.AgencyPhone.Left = 3.895833!
        Me.AgencyPhone.Name = "AgencyPhone"
        Me.AgencyPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.AgencyPhone.Tag = ""
        Me.AgencyPhone.Text = "AgencyPhone"
        Me.AgencyPhone.Top = 2.333889!
        Me.AgencyPhone.Width = 1!
        '
        'AgencyFeesPolicySpanish
        '
        Me.AgencyFeesPolicySpanish.CanGrow = False
        Me.AgencyFeesPolicySpanish.DataField = "AgencyFeesPolicySpanish"
        Me.AgencyFeesPolicySpanish.Height = 0.1511668!
        Me.AgencyFeesPolicySpanish.Left = 0.07300001!
        Me.AgencyFeesPolicySpanish.Name = "AgencyFeesPolicySpanish"
        Me.AgencyFeesPolicySpanish.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.AgencyFeesPolicySpanish.Tag = ""
        Me.AgencyFeesPolicySpanish.Text = "AgencyFeesPolicySpanish"
        Me.AgencyFeesPolicySpanish.Top = 6.135!
        Me.AgencyFeesPolicySpanish.Width = 7.875!
        '
        'AppealDate
        '
        Me.AppealDate.DataField = "AppealDate"
        Me.AppealDate.Height = 0.1666667!
        Me.AppealDate.Left = 2.708333!
        Me.AppealDate.Name = "AppealDate"
        Me.AppealDate.OutputFormat = resources.GetString("AppealDate.OutputFormat")
        Me.AppealDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.AppealDate.Tag = ""
        Me.AppealDate.Text = "AppealDate"
        Me.AppealDate.Top = 0.8345837!
        Me.AppealDate.Width = 0.7586673!
        '
        'txtCSPPdate
        '
        Me.txtCSPPdate.DataField = "CaliforniaStatePreschoolDate"
        Me.txtCSPPdate.Height = 0.1666667!
        Me.txtCSPPdate.Left = 3.81!
        Me.txtCSPPdate.Name = "txtCSPPdate"
        Me.txtCSPPdate.OutputFormat = resources.GetString("txtCSPPdate.OutputFormat")
        Me.txtCSPPdate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtCSPPdate.Tag = ""
        Me.txtCSPPdate.Text = "CaliforniaStatePreschoolDate"
        Me.txtCSPPdate.Top = 4.136167!
        Me.txtCSPPdate.Width = 0.627!
        '
        'txtCAPPdate
        '
        Me.txtCAPPdate.DataField = "AlternativePaymentDate"
        Me.txtCAPPdate.Height = 0.1666667!
        Me.txtCAPPdate.Left = 2.927!
        Me.txtCAPPdate.Name = "txtCAPPdate"
        Me.txtCAPPdate.OutputFormat = resources.GetString("txtCAPPdate.OutputFormat")
        Me.txtCAPPdate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtCAPPdate.Tag = ""
        Me.txtCAPPdate.Text = "AlternativePaymentDate"
        Me.txtCAPPdate.Top = 4.470166!
        Me.txtCAPPdate.Width = 0.6146667!
        '
        'txtC3APdate
        '
        Me.txtC3APdate.DataField = "CalWORKsStage3Date"
        Me.txtC3APdate.Height = 0.1666667!
        Me.txtC3APdate.Left = 2.927!
        Me.txtC3APdate.Name = "txtC3APdate"
        Me.txtC3APdate.OutputFormat = resources.GetString("txtC3APdate.OutputFormat")
        Me.txtC3APdate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtC3APdate.Tag = ""
        Me.txtC3APdate.Text = "CalWORKsStage3Date"
        Me.txtC3APdate.Top = 4.803166!
        Me.txtC3APdate.Width = 0.6146667!
        '
        'txtCCTRdate
        '
        Me.txtCCTRdate.DataField = "GeneralChildCareDate"
        Me.txtCCTRdate.Height = 0.1666667!
        Me.txtCCTRdate.Left = 7.135!
        Me.txtCCTRdate.Name = "txtCCTRdate"
        Me.txtCCTRdate.OutputFormat = resources.GetString("txtCCTRdate.OutputFormat")
        Me.txtCCTRdate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtCCTRdate.Tag = ""
        Me.txtCCTRdate.Text = "GeneralChildCareDate"
        Me.txtCCTRdate.Top = 4.136167!
        Me.txtCCTRdate.Width = 0.5629168!
        '
        'txtC2APdate
        '
        Me.txtC2APdate.DataField = "CalWORKsStage2Date"
        Me.txtC2APdate.Height = 0.1666667!
        Me.txtC2APdate.Left = 7.146!
        Me.txtC2APdate.Name = "txtC2APdate"
        Me.txtC2APdate.OutputFormat = resources.GetString("txtC2APdate.OutputFormat")
        Me.txtC2APdate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtC2APdate.Tag = ""
        Me.txtC2APdate.Text = "CalWORKsStage2Date"
        Me.txtC2APdate.Top = 4.470166!
        Me.txtC2APdate.Width = 0.5519166!
        '
        'txtOtherDate
        '
        Me.txtOtherDate.DataField = "OtherApproval"
        Me.txtOtherDate.Height = 0.1666667!
        Me.txtOtherDate.Left = 5.312!
        Me.txtOtherDate.Name = "txtOtherDate"
        Me.txtOtherDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtOtherDate.Tag = ""
        Me.txtOtherDate.Text = "OtherApproval"
        Me.txtOtherDate.Top = 4.833167!
        Me.txtOtherDate.Width = 2.417!
        '
        'TextFamilySize
        '
        Me.TextFamilySize.DataField = "FamilySize"
        Me.TextFamilySize.Height = 0.15625!
        Me.TextFamilySize.Left = 6.542!
        Me.TextFamilySize.Name = "TextFamilySize"
        Me.TextFamilySize.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.TextFamilySize.Tag = ""
        Me.TextFamilySize.Text = "FamilySize"
        Me.TextFamilySize.Top = 5.166167!
        Me.TextFamilySize.Width = 0.323!
        '
        'TextFamilyIncome
        '
        Me.TextFamilyIncome.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextFamilyIncome.DataField = "FamilyIncome"
        Me.TextFamilyIncome.Height = 0.125!
        Me.TextFamilyIncome.Left = 0.8750001!
        Me.TextFamilyIncome.Name = "TextFamilyIncome"
        Me.TextFamilyIncome.OutputFormat = resources.GetString("TextFamilyIncome.OutputFormat")
        Me.TextFamilyIncome.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextFamilyIncome.Tag = ""
        Me.TextFamilyIncome.Text = "FamilyIncome"
        Me.TextFamilyIncome.Top = 5.324!
        Me.TextFamilyIncome.Width = 0.75!
        '
        'TextFamilyFeeEffectiveDate
        '
        Me.TextFamilyFeeEffectiveDate.DataField = "FamilyFeeEffectiveDate"
        Me.TextFamilyFeeEffectiveDate.Height = 0.15625!
        Me.TextFamilyFeeEffectiveDate.Left = 5.979!
        Me.TextFamilyFeeEffectiveDate.Name = "TextFamilyFeeEffectiveDate"
        Me.TextFamilyFeeEffectiveDate.OutputFormat = resources.GetString("TextFamilyFeeEffectiveDate.OutputFormat")
        Me.TextFamilyFeeEffectiveDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextFamilyFeeEffectiveDate.Tag = ""
        Me.TextFamilyFeeEffectiveDate.Text = "FamilyFeeEffectiveDate"
        Me.TextFamilyFeeEffectiveDate.Top = 5.574166!
        Me.TextFamilyFeeEffectiveDate.Width = 0.6666667!
        '
        'TextFirstFamilyPayment
        '
        Me.TextFirstFamilyPayment.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextFirstFamilyPayment.DataField = "FirstFamilyPayment"
        Me.TextFirstFamilyPayment.Height = 0.15625!
        Me.TextFirstFamilyPayment.Left = 3.604167!
        Me.TextFirstFamilyPayment.Name = "TextFirstFamilyPayment"
        Me.TextFirstFamilyPayment.OutputFormat = resources.GetString("TextFirstFamilyPayment.OutputFormat")
        Me.TextFirstFamilyPayment.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextFirstFamilyPayment.Tag = ""
        Me.TextFirstFamilyPayment.Text = "FirstFamilyPayment"
        Me.TextFirstFamilyPayment.Top = 5.574166!
        Me.TextFirstFamilyPayment.Width = 0.6666667!
        '
        'Line561
        '
        Me.Line561.Height = 0!
        Me.Line561.Left = 2.708333!
        Me.Line561.LineWeight = 0!
        Me.Line561.Name = "Line561"
        Me.Line561.Tag = ""
        Me.Line561.Top = 0.990834!
        Me.Line561.Width = 0.791667!
        Me.Line561.X1 = 2.708333!
        Me.Line561.X2 = 3.5!
        Me.Line561.Y1 = 0.990834!
        Me.Line561.Y2 = 0.990834!
        '
        'Label564
        '
        Me.Label564.Height = 0.1458333!
        Me.Label564.HyperLink = Nothing
        Me.Label564.Left = 2.555!
        Me.Label564.Name = "Label564"
        Me.Label564.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label564.Tag = ""
        Me.Label564.Text = "Tarifas por medio tiempo / tiempo completo"
        Me.Label564.Top = 5.345167!
        Me.Label564.Width = 2.125!
        '
        'Label565
        '
        Me.Label565.Height = 0.1458333!
        Me.Label565.HyperLink = Nothing
        Me.Label565.Left = 6.18!
        Me.Label565.Name = "Label565"
        Me.Label565.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label565.Tag = ""
        Me.Label565.Text = "Tamaño de familia"
        Me.Label565.Top = 5.355166!
        Me.Label565.Width = 0.84375!
        '
        'txtFamilyID_FeeHeader
        '
        Me.txtFamilyID_FeeHeader.DataField = "FamilyID"
        Me.txtFamilyID_FeeHeader.Height = 0.1666667!
        Me.txtFamilyID_FeeHeader.Left = 2.760417!
        Me.txtFamilyID_FeeHeader.Name = "txtFamilyID_FeeHeader"
        Me.txtFamilyID_FeeHeader.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFamilyID_FeeHeader.Tag = ""
        Me.txtFamilyID_FeeHeader.Text = "FamilyID"
        Me.txtFamilyID_FeeHeader.Top = 3.47!
        Me.txtFamilyID_FeeHeader.Visible = False
        Me.txtFamilyID_FeeHeader.Width = 0.375!
        '
        'txtEffectiveDate_FeeHeader
        '
        Me.txtEffectiveDate_FeeHeader.DataField = "EffectiveDate"
        Me.txtEffectiveDate_FeeHeader.Height = 0.1666667!
        Me.txtEffectiveDate_FeeHeader.Left = 3.21875!
        Me.txtEffectiveDate_FeeHeader.Name = "txtEffectiveDate_FeeHeader"
        Me.txtEffectiveDate_FeeHeader.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtEffectiveDate_FeeHeader.Tag = ""
        Me.txtEffectiveDate_FeeHeader.Text = "EffectiveDate"
        Me.txtEffectiveDate_FeeHeader.Top = 3.47!
        Me.txtEffectiveDate_FeeHeader.Visible = False
        Me.txtEffectiveDate_FeeHeader.Width = 0.375!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "CaliforniaStatePreschool"
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 0.0833!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 4.209566!
        Me.CheckBox1.Width = 0.1806!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "AlternativePayment"
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 0.09100001!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 4.532166!
        Me.CheckBox2.Width = 0.1806!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "CalWORKsStage3"
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 0.09100001!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox1"
        Me.CheckBox3.Top = 4.886167!
        Me.CheckBox3.Width = 0.1806!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "GeneralChildCare"
        Me.CheckBox4.Height = 0.1667!
        Me.CheckBox4.Left = 4.549!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = "CheckBox1"
        Me.CheckBox4.Top = 4.178166!
        Me.CheckBox4.Width = 0.1806!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "CalWORKsStage2"
        Me.CheckBox5.Height = 0.1667!
        Me.CheckBox5.Left = 4.549!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox1"
    End Sub

End Class
