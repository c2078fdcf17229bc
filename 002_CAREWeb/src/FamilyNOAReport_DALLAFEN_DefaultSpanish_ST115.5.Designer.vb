Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_DefaultSpanish_ST115))
        '
        'Label436
        '
        Me.Label436.Width = 0.5689995!
        '
        'Label438
        '
        Me.Label438.Height = 0.15625!
        Me.Label438.HyperLink = Nothing
        Me.Label438.Left = 7.221414!
        Me.Label438.Name = "Label438"
        Me.Label438.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label438.Tag = ""
        Me.Label438.Text = "mes"
        Me.Label438.Top = 6.853667!
        Me.Label438.Width = 0.4479167!
        '
        'CheckBox25
        '
        Me.CheckBox25.DataField = "Hours1"
        Me.CheckBox25.Height = 0.125!
        Me.CheckBox25.Left = 5.387584!
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Style = ""
        Me.CheckBox25.Text = ""
        Me.CheckBox25.Top = 4.416483!
        Me.CheckBox25.Width = 0.125!
        '
        'CheckBox26
        '
        Me.CheckBox26.DataField = "Days1"
        Me.CheckBox26.Height = 0.125!
        Me.CheckBox26.Left = 5.887584!
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Style = ""
        Me.CheckBox26.Text = ""
        Me.CheckBox26.Top = 4.417184!
        Me.CheckBox26.Width = 0.125!
        '
        'CheckBox27
        '
        Me.CheckBox27.DataField = "Weeks1"
        Me.CheckBox27.Height = 0.125!
        Me.CheckBox27.Left = 6.307585!
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Style = ""
        Me.CheckBox27.Text = ""
        Me.CheckBox27.Top = 4.417184!
        Me.CheckBox27.Width = 0.125!
        '
        'CheckBox28
        '
        Me.CheckBox28.DataField = "Months1"
        Me.CheckBox28.Height = 0.125!
        Me.CheckBox28.Left = 6.978001!
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Style = ""
        Me.CheckBox28.Text = ""
        Me.CheckBox28.Top = 4.416!
        Me.CheckBox28.Width = 0.125!
        '
        'CheckBox29
        '
        Me.CheckBox29.DataField = "Hours2"
        Me.CheckBox29.Height = 0.125!
        Me.CheckBox29.Left = 5.437002!
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Style = ""
        Me.CheckBox29.Text = ""
        Me.CheckBox29.Top = 5.561!
        Me.CheckBox29.Width = 0.125!
        '
        'CheckBox30
        '
        Me.CheckBox30.DataField = "Days2"
        Me.CheckBox30.Height = 0.125!
        Me.CheckBox30.Left = 5.937002!
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Style = ""
        Me.CheckBox30.Text = ""
        Me.CheckBox30.Top = 5.561702!
        Me.CheckBox30.Width = 0.125!
        '
        'CheckBox31
        '
        Me.CheckBox31.DataField = "Weeks2"
        Me.CheckBox31.Height = 0.125!
        Me.CheckBox31.Left = 6.357004!
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Style = ""
        Me.CheckBox31.Text = ""
        Me.CheckBox31.Top = 5.561702!
        Me.CheckBox31.Width = 0.125!
        '
        'CheckBox32
        '
        Me.CheckBox32.DataField = "Months2"
        Me.CheckBox32.Height = 0.125!
        Me.CheckBox32.Left = 6.999418!
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Style = ""
        Me.CheckBox32.Text = ""
        Me.CheckBox32.Top = 5.56125!
        Me.CheckBox32.Width = 0.125!
        '
        'CheckBox33
        '
        Me.CheckBox33.DataField = "Hours3"
        Me.CheckBox33.Height = 0.125!
        Me.CheckBox33.Left = 5.447585!
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Style = ""
        Me.CheckBox33.Text = ""
        Me.CheckBox33.Top = 6.874!
        Me.CheckBox33.Width = 0.125!
        '
        'CheckBox34
        '
        Me.CheckBox34.DataField = "Days3"
        Me.CheckBox34.Height = 0.125!
        Me.CheckBox34.Left = 5.947585!
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Style = ""
        Me.CheckBox34.Text = ""
        Me.CheckBox34.Top = 6.874701!
        Me.CheckBox34.Width = 0.125!
        '
        'CheckBox35
        '
        Me.CheckBox35.DataField = "Weeks3"
        Me.CheckBox35.Height = 0.125!
        Me.CheckBox35.Left = 6.367587!
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Style = ""
        Me.CheckBox35.Text = ""
        Me.CheckBox35.Top = 6.874701!
        Me.CheckBox35.Width = 0.125!
        '
        'CheckBox36
        '
        Me.CheckBox36.DataField = "Months3"
        Me.CheckBox36.Height = 0.125!
        Me.CheckBox36.Left = 7.079!
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Style = ""
        Me.CheckBox36.Text = ""
        Me.CheckBox36.Top = 6.874001!
        Me.CheckBox36.Width = 0.125!
        '
        'txtPrimaryParentCityStateZip
        '
        Me.txtPrimaryParentCityStateZip.DataField = "CityStateZip"
        Me.txtPrimaryParentCityStateZip.Height = 0.2083333!
        Me.txtPrimaryParentCityStateZip.Left = 0.7309993!
        Me.txtPrimaryParentCityStateZip.Name = "txtPrimaryParentCityStateZip"
        Me.txtPrimaryParentCityStateZip.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; w" &
    "hite-space: nowrap"
        Me.txtPrimaryParentCityStateZip.Tag = ""
        Me.txtPrimaryParentCityStateZip.Text = "=([CityState]) & "" "" & ([ZipCode])"
        Me.txtPrimaryParentCityStateZip.Top = 1.879666!
        Me.txtPrimaryParentCityStateZip.Width = 3.625!
        '
        'Label44
        '
        Me.Label44.Height = 0.1880002!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 3.856!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: right"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Nombre del  Trabajador:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label44.Top = 0.448!
        Me.Label44.Width = 1.063!
        '
        'Label46
        '
        Me.Label46.Height = 0.1356668!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 4.044!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: right"
        Me.Label46.Tag = ""
        Me.Label46.Text = "Nombre del   caso:"
        Me.Label46.Top = 0.135!
        Me.Label46.Width = 0.875!
        '
        'Label47
        '
        Me.Label47.Height = 0.115!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 3.815!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: right"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Fecha de la notificación:"
        Me.Label47.Top = 0.0!
        Me.Label47.Width = 1.103665!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 4.939332!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.1145833!
        Me.Line3.Width = 2.75!
        Me.Line3.X1 = 4.939332!
        Me.Line3.X2 = 7.689332!
        Me.Line3.Y1 = 0.1145833!
        Me.Line3.Y2 = 0.1145833!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 4.939332!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0.2812498!
        Me.Line5.Width = 2.75!
        Me.Line5.X1 = 4.939332!
        Me.Line5.X2 = 7.689332!
        Me.Line5.Y1 = 0.2812498!
        Me.Line5.Y2 = 0.2812498!
        '
        'Label51
        '
        Me.Label51.Height = 0.1666667!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 4.169!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: right"
        Me.Label51.Tag = ""
        Me.Label51.Text = "    Número:"
        Me.Label51.Top = 0.281!
        Me.Label51.Width = 0.75!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 4.939332!
        Me.Line7.LineWeight = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.4479165!
        Me.Line7.Width = 2.75!
        Me.Line7.X1 = 4.939332!
        Me.Line7.X2 = 7.689332!
        Me.Line7.Y1 = 0.4479165!
        Me.Line7.Y2 = 0.4479165!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 4.939332!
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 0.6250005!
        Me.Line9.Width = 2.75!
        Me.Line9.X1 = 4.939332!
        Me.Line9.X2 = 7.689332!
        Me.Line9.Y1 = 0.6250005!
        Me.Line9.Y2 = 0.6250005!
        '
        'Label53
        '
        Me.Label53.Height = 0.125!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 4.169!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: right"
        Me.Label53.Tag = ""
        Me.Label53.Text = "     Teléfono:"
        Me.Label53.Top = 0.771!
        Me.Label53.Width = 0.75!
        '
        'Line15
        '
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 4.939332!
        Me.Line15.LineWeight = 0.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 0.9062505!
        Me.Line15.Width = 2.75!
        Me.Line15.X1 = 4.939332!
        Me.Line15.X2 = 7.689332!
        Me.Line15.Y1 = 0.9062505!
        Me.Line15.Y2 = 0.9062505!
        '
        'Label56
        '
        Me.Label56.Height = 0.125!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 4.169!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: right"
        Me.Label56.Tag = ""
        Me.Label56.Text = "     Dirección:"
        Me.Label56.Top = 0.906!
        Me.Label56.Width = 0.75!
        '
        'Line17
        '
        Me.Line17.Height = 0.0!
        Me.Line17.Left = 4.939332!
        Me.Line17.LineWeight = 0.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 1.041666!
        Me.Line17.Width = 2.75!
        Me.Line17.X1 = 4.939332!
        Me.Line17.X2 = 7.689332!
        Me.Line17.Y1 = 1.041666!
        Me.Line17.Y2 = 1.041666!
        '
        'Label57
        '
        Me.Label57.Height = 0.2083333!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 4.689332!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left"
        Me.Label57.Tag = ""
        Me.Label57.Text = "¿Tiene preguntas? Comuníquese con su trabajador."
        Me.Label57.Top = 1.333333!
        Me.Label57.Width = 2.833333!
        '
        'Label81
        '
        Me.Label81.Height = 0.2083333!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.5226663!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label81.Tag = ""
        Me.Label81.Text = "(ADDRESSEE)"
        Me.Label81.Top = 1.088!
        Me.Label81.Width = 1.166667!
        '
        'Line26
        '
        Me.Line26.Height = 0.2916659!
        Me.Line26.Left = 0.6893326!
        Me.Line26.LineWeight = 0.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 1.338!
        Me.Line26.Width = 0.0!
        Me.Line26.X1 = 0.6893326!
        Me.Line26.X2 = 0.6893326!
        Me.Line26.Y1 = 1.338!
        Me.Line26.Y2 = 1.629666!
        '
        'Line27
        '
        Me.Line27.Height = 0.0!
        Me.Line27.Left = 0.6893326!
        Me.Line27.LineWeight = 0.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Tag = ""
        Me.Line27.Top = 1.338!
        Me.Line27.Width = 0.291666!
        Me.Line27.X1 = 0.6893326!
        Me.Line27.X2 = 0.9809986!
        Me.Line27.Y1 = 1.338!
        Me.Line27.Y2 = 1.338!
        '
        'Line28
        '
        Me.Line28.Height = 0.291667!
        Me.Line28.Left = 0.6893326!
        Me.Line28.LineWeight = 0.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Tag = ""
        Me.Line28.Top = 1.838!
        Me.Line28.Width = 0.0!
        Me.Line28.X1 = 0.6893326!
        Me.Line28.X2 = 0.6893326!
        Me.Line28.Y1 = 1.838!
        Me.Line28.Y2 = 2.129667!
        '
        'Line29
        '
        Me.Line29.Height = 0.0!
        Me.Line29.Left = 0.689!
        Me.Line29.LineWeight = 0.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 2.129!
        Me.Line29.Width = 0.2916674!
        Me.Line29.X1 = 0.689!
        Me.Line29.X2 = 0.9806674!
        Me.Line29.Y1 = 2.129!
        Me.Line29.Y2 = 2.129!
        '
        'Line30
        '
        Me.Line30.Height = 0.291667!
        Me.Line30.Left = 4.397664!
        Me.Line30.LineWeight = 0.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Tag = ""
        Me.Line30.Top = 1.838!
        Me.Line30.Width = 0.0!
        Me.Line30.X1 = 4.397664!
        Me.Line30.X2 = 4.397664!
        Me.Line30.Y1 = 1.838!
        Me.Line30.Y2 = 2.129667!
        '
        'Line31
        '
        Me.Line31.Height = 0.0!
        Me.Line31.Left = 4.105998!
        Me.Line31.LineWeight = 0.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Tag = ""
        Me.Line31.Top = 2.129333!
        Me.Line31.Width = 0.291666!
        Me.Line31.X1 = 4.105998!
        Me.Line31.X2 = 4.397664!
        Me.Line31.Y1 = 2.129333!
        Me.Line31.Y2 = 2.129333!
        '
        'Line32
        '
        Me.Line32.Height = 0.2916659!
        Me.Line32.Left = 4.397664!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 1.338!
        Me.Line32.Width = 0.0!
        Me.Line32.X1 = 4.397664!
        Me.Line32.X2 = 4.397664!
        Me.Line32.Y1 = 1.338!
        Me.Line32.Y2 = 1.629666!
        '
        'Line33
        '
        Me.Line33.Height = 0.0!
        Me.Line33.Left = 4.105998!
        Me.Line33.LineWeight = 0.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Tag = ""
        Me.Line33.Top = 1.338!
        Me.Line33.Width = 0.291666!
        Me.Line33.X1 = 4.105998!
        Me.Line33.X2 = 4.397664!
        Me.Line33.Y1 = 1.338!
        Me.Line33.Y2 = 1.338!
        '
        'txtNOADate
        '
        Me.txtNOADate.DataField = "NOADate"
        Me.txtNOADate.Height = 0.1041667!
        Me.txtNOADate.Left = 4.980998!
        Me.txtNOADate.Name = "txtNOADate"
        Me.txtNOADate.OutputFormat = resources.GetString("txtNOADate.OutputFormat")
        Me.txtNOADate.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.txtNOADate.Tag = ""
        Me.txtNOADate.Text = "NOADate"
        Me.txtNOADate.Top = 0.0!
        Me.txtNOADate.Width = 2.583333!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.DataField = "AgencyPhone"
        Me.txtAgencyPhone.Height = 0.1248323!
        Me.txtAgencyPhone.Left = 4.980998!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "=FormatField([AgencyPhone],""PhoneNumber"") & "" "" & [AgencyExtension]"
        Me.txtAgencyPhone.Top = 0.771!
        Me.txtAgencyPhone.Width = 2.583333!
        '
        'txtAgencyAddress
        '
        Me.txtAgencyAddress.DataField = "AgencyStreetAddress"
        Me.txtAgencyAddress.Height = 0.1041667!
        Me.txtAgencyAddress.Left = 4.980998!
        Me.txtAgencyAddress.Name = "txtAgencyAddress"
        Me.txtAgencyAddress.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap"
        Me.txtAgencyAddress.Tag = ""
        Me.txtAgencyAddress.Text = "AgencyStreetAddress"
        Me.txtAgencyAddress.Top = 0.9166656!
        Me.txtAgencyAddress.Width = 2.583333!
        '
        'Text236
        '
        Me.Text236.DataField = "FamilyName"
        Me.Text236.Height = 0.2083333!
        Me.Text236.Left = 0.7309993!
        Me.Text236.Name = "Text236"
        Me.Text236.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; whi" &
    "te-space: nowrap"
        Me.Text236.Tag = ""
        Me.Text236.Text = "FamilyName"
        Me.Text236.Top = 1.379667!
        Me.Text236.Width = 3.625!
        '
        'txtPrimaryParentAddress
        '
        Me.txtPrimaryParentAddress.DataField = "StreetAddress"
        Me.txtPrimaryParentAddress.Height = 0.2083333!
        Me.txtPrimaryParentAddress.Left = 0.7309993!
        Me.txtPrimaryParentAddress.Name = "txtPrimaryParentAddress"
        Me.txtPrimaryParentAddress.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; w" &
    "hite-space: nowrap"
        Me.txtPrimaryParentAddress.Tag = ""
        Me.txtPrimaryParentAddress.Text = "StreetAddress"
        Me.txtPrimaryParentAddress.Top = 1.629666!
        Me.txtPrimaryParentAddress.Width = 3.625!
        '
        'Line298
        '
        Me.Line298.Height = 0.0!
        Me.Line298.Left = 4.939332!
        Me.Line298.LineWeight = 0.0!
        Me.Line298.Name = "Line298"
        Me.Line298.Tag = ""
        Me.Line298.Top = 1.166666!
        Me.Line298.Width = 2.75!
        Me.Line298.X1 = 4.939332!
        Me.Line298.X2 = 7.689332!
        Me.Line298.Y1 = 1.166666!
        Me.Line298.Y2 = 1.166666!
        '
        'Line326
        '
        Me.Line326.Height = 0.0!
        Me.Line326.Left = 4.939332!
        Me.Line326.LineWeight = 0.0!
        Me.Line326.Name = "Line326"
        Me.Line326.Tag = ""
        Me.Line326.Top = 1.291666!
        Me.Line326.Width = 2.75!
        Me.Line326.X1 = 4.939332!
        Me.Line326.X2 = 7.689332!
        Me.Line326.Y1 = 1.291666!
        Me.Line326.Y2 = 1.291666!
        '
        'Label327
        '
        Me.Label327.Height = 0.1458333!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 4.409!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: right"
        Me.Label327.Tag = ""
        Me.Label327.Text = "    Número:"
        Me.Label327.Top = 0.625!
        Me.Label327.Width = 0.5104167!
        '
        'Line328
        '
        Me.Line328.Height = 0.0!
        Me.Line328.Left = 4.939332!
        Me.Line328.LineWeight = 0.0!
        Me.Line328.Name = "Line328"
        Me.Line328.Tag = ""
        Me.Line328.Top = 0.7500005!
        Me.Line328.Width = 2.75!
        Me.Line328.X1 = 4.939332!
        Me.Line328.X2 = 7.689332!
        Me.Line328.Y1 = 0.7500005!
        Me.Line328.Y2 = 0.7500005!
        '
        'Line53
        '
        Me.Line53.Height = 5.956!
        Me.Line53.Left = 3.917!
        Me.Line53.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Line53.LineWeight = 6.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 2.995!
        Me.Line53.Width = 0.0!
        Me.Line53.X1 = 3.917!
        Me.Line53.X2 = 3.917!
        Me.Line53.Y1 = 2.995!
        Me.Line53.Y2 = 8.951!
        '
        'Label83
        '
        Me.Label83.Height = 0.16!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 0.083!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label83.Tag = ""
        Me.Label83.Text = "debido la siguiente razón:"
        Me.Label83.Top = 3.543!
        Me.Label83.Width = 1.248!
        '
        'Label5
        '
        Me.Label5.Height = 0.6250002!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.365!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.Top = 4.552865!
        Me.Label5.Width = 3.437!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "ChangeReimbursementMethod"
        Me.CheckBox2.Height = 0.125!
        Me.CheckBox2.Left = 0.08399999!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.Top = 4.093864!
        Me.CheckBox2.Width = 0.1806!
        '
        'CheckBox9
        '
        Me.CheckBox9.DataField = "CalWORKsMethod"
        Me.CheckBox9.Height = 0.125!
        Me.CheckBox9.Left = 0.21!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = "CheckBox1"
        Me.CheckBox9.Top = 4.563866!
        Me.CheckBox9.Width = 0.1806!
        '
        'Label84
        '
        Me.Label84.Height = 0.1570003!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 0.285!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label84.Tag = ""
        Me.Label84.Text = "El Condado ha cambiado el método de su reembolso de"
        Me.Label84.Top = 4.094865!
        Me.Label84.Width = 3.396!
        '
        'Label86
        '
        Me.Label86.Height = 0.28!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 0.409!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label86.Tag = ""
        Me.Label86.Text = "Cal-Learn (un programa de California para la educación de los padres adolescentes " &
    "que reclben asistencia monetaria)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label86.Top = 4.253865!
        Me.Label86.Width = 3.386!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "CalLearnMethod"
        Me.CheckBox3.Height = 0.125!
        Me.CheckBox3.Left = 0.21!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox1"
        Me.CheckBox3.Top = 4.336864!
        Me.CheckBox3.Width = 0.1806!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "ReimbursementMethod"
        Me.TextBox11.Height = 0.2!
        Me.TextBox11.Left = 0.365!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "font-family: Times New Roman; font-size: 8pt; white-space: nowrap; ddo-char-set: " &
    "1; ddo-wrap-mode: nowrap"
        Me.TextBox11.Text = "ReimbursementMethod"
        Me.TextBox11.Top = 4.810865!
        Me.TextBox11.Width = 1.172!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "ReimbursementMethodNew"
        Me.TextBox9.Height = 0.2!
        Me.TextBox9.Left = 1.896!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-family: Times New Roman; font-size: 8pt; white-space: nowrap; ddo-char-set: " &
    "1; ddo-wrap-mode: nowrap"
        Me.TextBox9.Text = "ReimbursementMethodNew"
        Me.TextBox9.Top = 4.810865!
        Me.TextBox9.Width = 1.324!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "ChangeReimbursementMethodReason"
        Me.TextBox10.Height = 0.2!
        Me.TextBox10.Left = 0.365!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "font-family: Times New Roman; font-size: 8pt; white-space: nowrap; ddo-char-set: " &
    "1; ddo-wrap-mode: nowrap"
        Me.TextBox10.Text = "ChangeReimbursementMethodReason"
        Me.TextBox10.Top = 4.946865!
        Me.TextBox10.Width = 2.636!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "ChangeProvider"
        Me.CheckBox4.Height = 0.125!
        Me.CheckBox4.Left = 0.05199999!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.Top = 5.175865!
        Me.CheckBox4.Width = 0.1806!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "CalWORKsProvider"
        Me.CheckBox5.Height = 0.125!
        Me.CheckBox5.Left = 0.189!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox1"
        Me.CheckBox5.Top = 5.300865!
        Me.CheckBox5.Width = 0.1806!
        '
        'CheckBox24
        '
        Me.CheckBox24.DataField = "CalLearnProvider"
        Me.CheckBox24.Height = 0.125!
        Me.CheckBox24.Left = 3.204!
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Style = ""
        Me.CheckBox24.Text = "CheckBox1"
        Me.CheckBox24.Top = 5.154865!
        Me.CheckBox24.Width = 0.1806!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "ProviderNameNew"
        Me.TextBox6.Height = 0.2!
        Me.TextBox6.Left = 0.824!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "font-family: Times New Roman; font-size: 8pt; white-space: nowrap; ddo-char-set: " &
    "1; ddo-wrap-mode: nowrap"
        Me.TextBox6.Text = "ProviderNew"
        Me.TextBox6.Top = 5.425865!
        Me.TextBox6.Width = 1.331!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "StopDate"
        Me.TextBox7.Height = 0.1350004!
        Me.TextBox7.Left = 2.641!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "font-family: Times New Roman; font-size: 8pt; text-align: center; white-space: no" &
    "wrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox7.Text = "OldProviderPayDate"
        Me.TextBox7.Top = 5.300865!
        Me.TextBox7.Width = 0.755!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "ProviderName"
        Me.TextBox8.Height = 0.1350004!
        Me.TextBox8.Left = 1.113!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "font-family: Times New Roman; font-size: 8pt; white-space: nowrap; ddo-char-set: " &
    "1; ddo-wrap-mode: nowrap"
        Me.TextBox8.Text = "ProviderOld"
        Me.TextBox8.Top = 5.300865!
        Me.TextBox8.Width = 0.7220001!
        '
        'Label325
        '
        Me.Label325.Height = 0.1460002!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 0.002999999!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 1"
        Me.Label325.Tag = ""
        Me.Label325.Text = "Reglas: "
        Me.Label325.Top = 8.328865!
        Me.Label325.Width = 0.394!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 6.010001!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "días"
        Me.Label16.Top = 4.396!
        Me.Label16.Width = 0.3020833!
        '
        'Line6
        '
        Me.Line6.Height = 0.0002985001!
        Me.Line6.Left = 0.0!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 8.950702!
        Me.Line6.Width = 8.021!
        Me.Line6.X1 = 0.0!
        Me.Line6.X2 = 8.021!
        Me.Line6.Y1 = 8.951!
        Me.Line6.Y2 = 8.950702!
        '
        'Label315
        '
        Me.Label315.Height = 0.2083333!
        Me.Label315.HyperLink = Nothing
        Me.Label315.Left = 4.635!
        Me.Label315.Name = "Label315"
        Me.Label315.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label315.Tag = ""
        Me.Label315.Text = "Audiencia con el Estado: "
        Me.Label315.Top = 1.588!
        Me.Label315.Width = 1.382668!
        '
        'Label22
        '
        Me.Label22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Height = 1.498334!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.614375!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = resources.GetString("Label22.Text")
        Me.Label22.Top = 1.587666!
        Me.Label22.Width = 3.292!
        '
        'Label288
        '
        Me.Label288.Height = 1.26!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 3.3319E-05!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label288.Tag = ""
        Me.Label288.Text = resources.GetString("Label288.Text")
        Me.Label288.Top = 7.068999!
        Me.Label288.Width = 3.801967!
        '
        'Label24
        '
        Me.Label24.Height = 0.2083333!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.0!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "NA 833 (10/14) REQUIRED FORM - SUBSTITUTES PERMITTED"
        Me.Label24.Top = 0.0!
        Me.Label24.Width = 3.9583!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "Page {PageNumber} "
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 5.843!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-style: normal; " &
    "font-weight: normal; text-align: right"
        Me.ReportInfo1.SummaryGroup = "GroupHeader1"
        Me.ReportInfo1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 2.125!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label24, Me.ReportInfo1})
        Me.GroupFooter3.Height = 0.2083333!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'Me
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.014!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Header1)
        Me.Sections.Add(Me.Header2)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size:" &
                    " 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label304, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label308, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label310, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
