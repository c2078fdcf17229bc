Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_DefaultSpanish_ST113))
        Me.Label82.Left = 4.216666!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label82.Tag = ""
        Me.Label82.Text = " acerca de mi(s): "
        Me.Label82.Top = 4.128!
        Me.Label82.Width = 1.061!
        '
        'Line83
        '
        Me.Line83.Height = 0!
        Me.Line83.Left = 1.546666!
        Me.Line83.LineWeight = 0!
        Me.Line83.Name = "Line83"
        Me.Line83.Tag = ""
        Me.Line83.Top = 4.244001!
        Me.Line83.Width = 2.625001!
        Me.Line83.X1 = 1.546666!
        Me.Line83.X2 = 4.171667!
        Me.Line83.Y1 = 4.244001!
        Me.Line83.Y2 = 4.244001!
        '
        'Label85
        '
        Me.Label85.Height = 0.1666667!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 0.238333!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label85.Tag = ""
        Me.Label85.Text = "Asistencia monetaria"
        Me.Label85.Top = 4.349001!
        Me.Label85.Width = 1.369666!
        '
        'Label87
        '
        Me.Label87.Height = 0.1666667!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 1.883333!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label87.Tag = ""
        Me.Label87.Text = "CalFresh"
        Me.Label87.Top = 4.349001!
        Me.Label87.Width = 0.8333333!
        '
        'Label89
        '
        Me.Label89.Height = 0.1666667!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 3.155333!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label89.Tag = ""
        Me.Label89.Text = "Medi-Cal"
        Me.Label89.Top = 4.349001!
        Me.Label89.Width = 0.6666666!
        '
        'Label91
        '
        Me.Label91.Height = 0.1666667!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 4.202333!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label91.Tag = ""
        Me.Label91.Text = " Otro (anote)"
        Me.Label91.Top = 4.328!
        Me.Label91.Width = 0.875666!
        '
        'Line92
        '
        Me.Line92.Height = 0!
        Me.Line92.Left = 5.126333!
        Me.Line92.LineWeight = 0!
        Me.Line92.Name = "Line92"
        Me.Line92.Tag = ""
        Me.Line92.Top = 4.474001!
        Me.Line92.Width = 2.611!
        Me.Line92.X1 = 5.126333!
        Me.Line92.X2 = 7.737333!
        Me.Line92.Y1 = 4.474001!
        Me.Line92.Y2 = 4.474001!
        '
        'Label93
        '
        Me.Label93.Height = 0.1666667!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 0.07033301!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label93.Tag = ""
        Me.Label93.Text = "La razón es la siguiente:"
        Me.Label93.Top = 4.612!
        Me.Label93.Width = 1.514333!
        '
        'Line94
        '
        Me.Line94.Height = 1.430511E-06!
        Me.Line94.Left = 1.604666!
        Me.Line94.LineWeight = 0!
        Me.Line94.Name = "Line94"
        Me.Line94.Tag = ""
        Me.Line94.Top = 4.779!
        Me.Line94.Width = 6.116!
        Me.Line94.X1 = 1.604666!
        Me.Line94.X2 = 7.720666!
        Me.Line94.Y1 = 4.779001!
        Me.Line94.Y2 = 4.779!
        '
        'Line95
        '
        Me.Line95.Height = 0.000333786!
        Me.Line95.Left = 0.07033301!
        Me.Line95.LineWeight = 0!
        Me.Line95.Name = "Line95"
        Me.Line95.Tag = ""
        Me.Line95.Top = 4.987!
        Me.Line95.Width = 7.650333!
        Me.Line95.X1 = 0.07033301!
        Me.Line95.X2 = 7.720666!
        Me.Line95.Y1 = 4.987!
        Me.Line95.Y2 = 4.987334!
        '
        'Line96
        '
        Me.Line96.Height = 0.0003342628!
        Me.Line96.Left = 0.07033301!
        Me.Line96.LineWeight = 0!
        Me.Line96.Name = "Line96"
        Me.Line96.Tag = ""
        Me.Line96.Top = 5.195334!
        Me.Line96.Width = 7.650333!
        Me.Line96.X1 = 0.07033301!
        Me.Line96.X2 = 7.720666!
        Me.Line96.Y1 = 5.195334!
        Me.Line96.Y2 = 5.195668!
        '
        'Label102
        '
        Me.Label102.Height = 0.1666667!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 0.230333!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label102.Tag = ""
        Me.Label102.Text = "Si necesita más espacio, marque aquí y adjunte otra página."
        Me.Label102.Top = 5.336001!
        Me.Label102.Width = 4.513666!
        '
        'Label104
        '
        Me.Label104.Height = 0.3333333!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 0.238667!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label104.Tag = ""
        Me.Label104.Text = "Necesito que el Estado me proporcione un intérprete gratuitamente. (Un familiar o" &
    " un amigo no puede actuar como intérprete de usted en la audiencia.)"
        Me.Label104.Top = 5.653166!
        Me.Label104.Width = 7.456666!
        '
        'Label105
        '
        Me.Label105.Height = 0.1666667!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 0.238667!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label105.Tag = ""
        Me.Label105.Text = "Mi idioma o dialecto es el:"
        Me.Label105.Top = 5.9865!
        Me.Label105.Width = 1.5!
        '
        'Line106
        '
        Me.Line106.Height = 0!
        Me.Line106.Left = 1.788999!
        Me.Line106.LineWeight = 0!
        Me.Line106.Name = "Line106"
        Me.Line106.Tag = ""
        Me.Line106.Top = 6.086!
        Me.Line106.Width = 2.041669!
        Me.Line106.X1 = 1.788999!
        Me.Line106.X2 = 3.830668!
        Me.Line106.Y1 = 6.086!
        Me.Line106.Y2 = 6.086!
        '
        'Label110
        '
        Me.Label110.Height = 0.1670003!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 4.256!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label110.Tag = ""
        Me.Label110.Text = "Fec. Nac."
        Me.Label110.Top = 6.336!
        Me.Label110.Width = 1.0!
        '
        'Line112
        '
        Me.Line112.Height = 1.0!
        Me.Line112.Left = 5.372!
        Me.Line112.LineWeight = 0!
        Me.Line112.Name = "Line112"
        Me.Line112.Tag = ""
        Me.Line112.Top = 6.336!
        Me.Line112.Width = 0!
        Me.Line112.X1 = 5.372!
        Me.Line112.X2 = 5.372!
        Me.Line112.Y1 = 6.336!
        Me.Line112.Y2 = 7.336!
        '
        'Line115
        '
        Me.Line115.Height = 0!
        Me.Line115.Left = 0.188333!
        Me.Line115.LineWeight = 0!
        Me.Line115.Name = "Line115"
        Me.Line115.Tag = ""
        Me.Line115.Top = 7.336!
        Me.Line115.Width = 7.507!
        Me.Line115.X1 = 0.188333!
        Me.Line115.X2 = 7.695333!
        Me.Line115.Y1 = 7.336!
        Me.Line115.Y2 = 7.336!
        '
        'Line119
        '
        Me.Line119.Height = 0.25!
        Me.Line119.Left = 2.454999!
        Me.Line119.LineWeight = 0!
        Me.Line119.Name = "Line119"
        Me.Line119.Tag = ""
        Me.Line119.Top = 6.586!
        Me.Line119.Width = 0!
        Me.Line119.X1 = 2.454999!
        Me.Line119.X2 = 2.454999!
        Me.Line119.Y1 = 6.586!
        Me.Line119.Y2 = 6.836!
        '
        'Label120
        '
        Me.Label120.Height = 0.1670003!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 5.405999!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label120.Tag = ""
        Me.Label120.Text = "Núm. de teléfono"
        Me.Label120.Top = 6.336!
        Me.Label120.Width = 1.0!
        '
        'Label121
        '
        Me.Label121.Height = 0.1670003!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 0.239!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label121.Tag = ""
        Me.Label121.Text = "Dirección: Calle"
        Me.Label121.Top = 6.586!
        Me.Label121.Width = 1.0!
        '
        'Label122
        '
        Me.Label122.Height = 0.1670003!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 2.496!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label122.Tag = ""
        Me.Label122.Text = "Ciudad"
        Me.Label122.Top = 6.586!
        Me.Label122.Width = 1.0!
        '
        'Label123
        '
        Me.Label123.Height = 0.1670003!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 4.265!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label123.Tag = ""
        Me.Label123.Text = "Estado"
        Me.Label123.Top = 6.586!
        Me.Label123.Width = 0.4873328!
        '
        'Label124
        '
        Me.Label124.Height = 0.1670003!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 5.405999!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label124.Tag = ""
        Me.Label124.Text = "Código postalde"
        Me.Label124.Top = 6.586!
        Me.Label124.Width = 0.8823334!
        '
        'Label125
        '
        Me.Label125.Height = 0.1420007!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 0.253!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label125.Tag = ""
        Me.Label125.Text = "Firma"
        Me.Label125.Top = 6.836!
        Me.Label125.Width = 1.0!
        '
        'Label126
        '
        Me.Label126.Height = 0.1920004!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 0.279!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label126.Tag = ""
        Me.Label126.Text = "Nombre de la persona que completa este formulario"
        Me.Label126.Top = 7.086!
        Me.Label126.Width = 2.683333!
        '
        'Label127
        '
        Me.Label127.Height = 0.1420007!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 5.427001!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label127.Tag = ""
        Me.Label127.Text = "Fecha"
        Me.Label127.Top = 6.836!
        Me.Label127.Width = 1.0!
        '
        'Label128
        '
        Me.Label128.Height = 0.1920004!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 5.405999!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label128.Tag = ""
        Me.Label128.Text = "Núm. de teléfono"
        Me.Label128.Top = 7.086!
        Me.Label128.Width = 1.0!
        '
        'Label131
        '
        Me.Label131.Height = 0.4749999!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 0.196!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label131.Tag = ""
        Me.Label131.Text = resources.GetString("Label131.Text")
        Me.Label131.Top = 7.495!
        Me.Label131.Width = 7.499333!
        '
        'Label132
        '
        Me.Label132.Height = 0.1500006!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 0.2096671!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label132.Tag = ""
        Me.Label132.Text = "Nombre"
        Me.Label132.Top = 8.078!
        Me.Label132.Width = 1.0!
        '
        'Line134
        '
        Me.Line134.Height = 0.5!
        Me.Line134.Left = 4.598!
        Me.Line134.LineWeight = 0!
        Me.Line134.Name = "Line134"
        Me.Line134.Tag = ""
        Me.Line134.Top = 8.078!
        Me.Line134.Width = 0!
        Me.Line134.X1 = 4.598!
        Me.Line134.X2 = 4.598!
        Me.Line134.Y1 = 8.078!
        Me.Line134.Y2 = 8.578!
        '
        'Line136
        '
        Me.Line136.Height = 0!
        Me.Line136.Left = 0.168!
        Me.Line136.LineWeight = 0!
        Me.Line136.Name = "Line136"
        Me.Line136.Tag = ""
        Me.Line136.Top = 8.578!
        Me.Line136.Width = 7.636333!
        Me.Line136.X1 = 0.168!
        Me.Line136.X2 = 7.804333!
        Me.Line136.Y1 = 8.578!
        Me.Line136.Y2 = 8.578!
        '
        'Label137
        '
        Me.Label137.Height = 0.1500006!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 4.615002!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label137.Tag = ""
        Me.Label137.Text = "Número de teléfono"
        Me.Label137.Top = 8.078!
        Me.Label137.Width = 1.0!
        '
        'Label138
        '
        Me.Label138.Height = 0.1500006!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 0.2096671!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label138.Tag = ""
        Me.Label138.Text = "Dirección: Calle"
        Me.Label138.Top = 8.328!
        Me.Label138.Width = 1.0!
        '
        'Label139
        '
        Me.Label139.Height = 0.1500006!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 2.798!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label139.Tag = ""
        Me.Label139.Text = "Ciudad"
        Me.Label139.Top = 8.328!
        Me.Label139.Width = 1.0!
        '
        'Label140
        '
        Me.Label140.Height = 0.1500006!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 4.615002!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label140.Tag = ""
        Me.Label140.Text = "Estado"
        Me.Label140.Top = 8.328!
        Me.Label140.Width = 0.3333335!
        '
        'Label141
        '
        Me.Label141.Height = 0.1500006!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 5.780001!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label141.Tag = ""
        Me.Label141.Text = "Código postal"
        Me.Label141.Top = 8.328!
        Me.Label141.Width = 0.7663327!
        '
        'txtHearingAddress1
        '
        Me.txtHearingAddress1.DataField = "HearingAddress1"
        Me.txtHearingAddress1.Height = 0.1666667!
        Me.txtHearingAddress1.Left = 0.322!
        Me.txtHearingAddress1.Name = "txtHearingAddress1"
        Me.txtHearingAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtHearingAddress1.Tag = ""
        Me.txtHearingAddress1.Text = "HearingAddress1"
        Me.txtHearingAddress1.Top = 1.078!
        Me.txtHearingAddress1.Width = 6.493!
        '
        'txtHearingAddress2
        '
        Me.txtHearingAddress2.DataField = "HearingAddress2"
        Me.txtHearingAddress2.Height = 0.1666667!
        Me.txtHearingAddress2.Left = 0.322!
        Me.txtHearingAddress2.Name = "txtHearingAddress2"
        Me.txtHearingAddress2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtHearingAddress2.Tag = ""
        Me.txtHearingAddress2.Text = "HearingAddress2"
        Me.txtHearingAddress2.Top = 1.244667!
        Me.txtHearingAddress2.Width = 6.493!
        '
        'txtHearingCityStateZipCode
        '
        Me.txtHearingCityStateZipCode.DataField = "HearingAgencyCityStateZip"
        Me.txtHearingCityStateZipCode.Height = 0.1666667!
        Me.txtHearingCityStateZipCode.Left = 0.322!
        Me.txtHearingCityStateZipCode.Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtHearingCityStateZipCode.Tag = ""
        Me.txtHearingCityStateZipCode.Text = Nothing
        Me.txtHearingCityStateZipCode.Top = 1.411333!
        Me.txtHearingCityStateZipCode.Width = 6.504001!
        '
        'txtLocalLegalAidAddress1
        '
        Me.txtLocalLegalAidAddress1.DataField = "LocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Height = 0.1666667!
        Me.txtLocalLegalAidAddress1.Left = 0.188333!
        Me.txtLocalLegalAidAddress1.Name = "txtLocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtLocalLegalAidAddress1.Tag = ""
        Me.txtLocalLegalAidAddress1.Text = "LocalLegalAidAddress1"
        Me.txtLocalLegalAidAddress1.Top = 2.709!
        Me.txtLocalLegalAidAddress1.Width = 6.604001!
        '
        'txtLocalLegalAidAddress
        '
        Me.txtLocalLegalAidAddress.DataField = "LocalLegalAidAddress2"
        Me.txtLocalLegalAidAddress.Height = 0.1666667!
        Me.txtLocalLegalAidAddress.Left = 0.188333!
        Me.txtLocalLegalAidAddress.Name = "txtLocalLegalAidAddress"
        Me.txtLocalLegalAidAddress.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtLocalLegalAidAddress.Tag = ""
        Me.txtLocalLegalAidAddress.Text = "LocalLegalAidAddress2"
        Me.txtLocalLegalAidAddress.Top = 2.875666!
        Me.txtLocalLegalAidAddress.Width = 6.604001!
        '
        'txtLocalLegalAidCityStateZipCode
        '
        Me.txtLocalLegalAidCityStateZipCode.DataField = "LocalAgencyCityStateZip"
        Me.txtLocalLegalAidCityStateZipCode.Height = 0.1666667!
        Me.txtLocalLegalAidCityStateZipCode.Left = 0.188333!
        Me.txtLocalLegalAidCityStateZipCode.Name = "txtLocalLegalAidCityStateZipCode"
        Me.txtLocalLegalAidCityStateZipCode.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtLocalLegalAidCityStateZipCode.Tag = ""
        Me.txtLocalLegalAidCityStateZipCode.Text = Nothing
        Me.txtLocalLegalAidCityStateZipCode.Top = 3.042334!
        Me.txtLocalLegalAidCityStateZipCode.Width = 6.604001!
        '
        'CheckBox13
        '
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 0.06199896!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = "CheckBox9"
        Me.CheckBox13.Top = 4.349001!
        Me.CheckBox13.Width = 0.1806!
        '
        'CheckBox14
        '
        Me.CheckBox14.Height = 0.1667!
        Me.CheckBox14.Left = 1.702666!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = "CheckBox10"
        Me.CheckBox14.Top = 4.349001!
        Me.CheckBox14.Width = 0.1806!
        '
        'CheckBox15
        '
        Me.CheckBox15.Height = 0.1667!
        Me.CheckBox15.Left = 3.006332!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = "CheckBox11"
        Me.CheckBox15.Top = 4.349001!
        Me.CheckBox15.Width = 0.1806!
        '
        'CheckBox20
        '
        Me.CheckBox20.Height = 0.1667!
        Me.CheckBox20.Left = 4.035666!
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Style = ""
        Me.CheckBox20.Text = "CheckBox12"
        Me.CheckBox20.Top = 4.3488!
        Me.CheckBox20.Width = 0.1806!
        '
        'CheckBox10
        '
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 0.06366596!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = "CheckBox13"
        Me.CheckBox10.Top = 5.356835!
        Me.CheckBox10.Width = 0.1806!
        '
        'CheckBox11
        '
        Me.CheckBox11.Height = 0.1667!
        Me.CheckBox11.Left = 0.072!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = "CheckBox14"
        Me.CheckBox11.Top = 5.674!
        Me.CheckBox11.Width = 0.1806!
        '
        'CheckBox12
        '
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 0.029333!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = "CheckBox15"
        Me.CheckBox12.Top = 7.515834!
        Me.CheckBox12.Width = 0.1806!
        '
        'Label70
        '
        Me.Label70.Height = 0.1670003!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 3.859333!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline"
        Me.Label70.Tag = ""
        Me.Label70.Text = "puede"
        Me.Label70.Top = 7.642!
        Me.Label70.Width = 0.49!
        '
        'Label71
        '
        Me.Label71.Height = 0.3400001!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 0.07033301!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label71.Tag = ""
        Me.Label71.Text = resources.GetString("Label71.Text")
        Me.Label71.Top = 2.328!
        Me.Label71.Width = 7.616!
        '
        'Label73
        '
        Me.Label73.Height = 0.1666667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.072!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label73.Tag = ""
        Me.Label73.Text = "*"
        Me.Label73.Top = 0.3700001!
        Me.Label73.Width = 0.1666665!
        '
        'Label74
        '
        Me.Label74.Height = 0.3333333!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 0.072!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label74.Tag = ""
        Me.Label74.Text = "*"
        Me.Label74.Top = 0.536667!
        Me.Label74.Width = 0.1666665!
        '
        'Label75
        '
        Me.Label75.Height = 0.1666667!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 0.072!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label75.Tag = ""
        Me.Label75.Text = "*"
        Me.Label75.Top = 0.8700001!
        Me.Label75.Width = 0.1666665!
        '
        'Label77
        '
        Me.Label77.Height = 0.414!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 0.243333!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label77.Tag = ""
        Me.Label77.Text = resources.GetString("Label77.Text")
        Me.Label77.Top = 1.747!
        Me.Label77.Width = 7.040667!
        '
        'Line2
        '
        Me.Line2.Height = 0.5!
        Me.Line2.Left = 4.265!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 6.336!
        Me.Line2.Width = 0!
        Me.Line2.X1 = 4.265!
        Me.Line2.X2 = 4.265!
        Me.Line2.Y1 = 6.336!
        Me.Line2.Y2 = 6.836!
        '
        'Line107
        '
        Me.Line107.Height = 9.536743E-07!
        Me.Line107.Left = 0.188333!
        Me.Line107.LineWeight = 0!
        Me.Line107.Name = "Line107"
        Me.Line107.Tag = ""
        Me.Line107.Top = 6.336!
        Me.Line107.Width = 7.507!
        Me.Line107.X1 = 0.188333!
        Me.Line107.X2 = 7.695333!
        Me.Line107.Y1 = 6.336!
        Me.Line107.Y2 = 6.336001!
        '
        'Line111
        '
        Me.Line111.Height = 9.536743E-07!
        Me.Line111.Left = 0.188333!
        Me.Line111.LineWeight = 0!
        Me.Line111.Name = "Line111"
        Me.Line111.Tag = ""
        Me.Line111.Top = 6.586!
        Me.Line111.Width = 7.507!
        Me.Line111.X1 = 0.188333!
        Me.Line111.X2 = 7.695333!
        Me.Line111.Y1 = 6.586!
        Me.Line111.Y2 = 6.586001!
        '
        'Line113
        '
        Me.Line113.Height = 9.536743E-07!
        Me.Line113.Left = 0.188333!
        Me.Line113.LineWeight = 0!
        Me.Line113.Name = "Line113"
        Me.Line113.Tag = ""
        Me.Line113.Top = 6.836!
        Me.Line113.Width = 7.507!
        Me.Line113.X1 = 0.188333!
        Me.Line113.X2 = 7.695333!
        Me.Line113.Y1 = 6.836!
        Me.Line113.Y2 = 6.836001!
        '
        'Line114
        '
        Me.Line114.Height = 0!
        Me.Line114.Left = 0.188333!
        Me.Line114.LineWeight = 0!
        Me.Line114.Name = "Line114"
        Me.Line114.Tag = ""
        Me.Line114.Top = 7.086!
        Me.Line114.Width = 7.507!
        Me.Line114.X1 = 0.188333!
        Me.Line114.X2 = 7.695333!
        Me.Line114.Y1 = 7.086!
        Me.Line114.Y2 = 7.086!
        '
        'Line11
        '
        Me.Line11.Height = 0.25!
        Me.Line11.Left = 5.780001!
        Me.Line11.LineWeight = 0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 8.328!
        Me.Line11.Width = 0.0001659393!
        Me.Line11.X1 = 5.780167!
        Me.Line11.X2 = 5.780001!
        Me.Line11.Y1 = 8.328!
        Me.Line11.Y2 = 8.578!
        '
        'Line12
        '
        Me.Line12.Height = 0.25!
        Me.Line12.Left = 2.787999!
        Me.Line12.LineWeight = 0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 8.328!
        Me.Line12.Width = 0!
        Me.Line12.X1 = 2.787999!
        Me.Line12.X2 = 2.787999!
        Me.Line12.Y1 = 8.328!
        Me.Line12.Y2 = 8.578!
        '
        'Line135
        '
        Me.Line135.Height = 0!
        Me.Line135.Left = 0.168!
        Me.Line135.LineWeight = 0!
        Me.Line135.Name = "Line135"
        Me.Line135.Tag = ""
        Me.Line135.Top = 8.328!
        Me.Line135.Width = 7.636333!
        Me.Line135.X1 = 0.168!
        Me.Line135.X2 = 7.804333!
        Me.Line135.Y1 = 8.328!
        Me.Line135.Y2 = 8.328!
        '
        'Line133
        '
        Me.Line133.Height = 0!
        Me.Line133.Left = 0.168!
        Me.Line133.LineWeight = 0!
        Me.Line133.Name = "Line133"
        Me.Line133.Tag = ""
        Me.Line133.Top = 8.078!
        Me.Line133.Width = 7.636333!
        Me.Line133.X1 = 0.168!
        Me.Line133.X2 = 7.804333!
        Me.Line133.Y1 = 8.078!
        Me.Line133.Y2 = 8.078!
        '
        'Label80
        '
        Me.Label80.Height = 0.2050001!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 0.07033289!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label80.Tag = ""
        Me.Label80.Text = "Deseo solicitar una audiencia a causa de una acción tomada por el Departamento de" &
    " Bienestar"
        Me.Label80.Top = 3.923!
        Me.Label80.Width = 6.831!
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0.0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblBack_2, Me.ReportInfo2, Me.ReportInfoPageCnt, Me.ReportInfoPageNum, Me.lblFront, Me.lblback_1, Me.Label86, Me.lblPageNum})
        Me.PageFooter1.Height = 0.3400002!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'lblBack_2
        '
        Me.lblBack_2.Height = 0.3400002!
        Me.lblBack_2.HyperLink = Nothing
        Me.lblBack_2.Left = 0.1025829!
        Me.lblBack_2.Name = "lblBack_2"
        Me.lblBack_2.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 1"
        Me.lblBack_2.Tag = ""
        Me.lblBack_2.Text = "                           (SP) (Replaces NA BACK 8 And EP 5) (Revised 2/19)" &
    vbCrLf & "Required Form - No Substitute Permitted"
        Me.lblBack_2.Top = 0!
        Me.lblBack_2.Visible = False
        Me.lblBack_2.Width = 4.313416!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1666667!
        Me.ReportInfo2.Left = 6.865417!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 9.75pt; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0!
        Me.ReportInfo2.Width = 1.042!
        '
        'ReportInfoPageCnt
        '
        Me.ReportInfoPageCnt.FormatString = "{PageCount}"
        Me.ReportInfoPageCnt.Height = 0.2!
        Me.ReportInfoPageCnt.Left = 5.221582!
        Me.ReportInfoPageCnt.Name = "ReportInfoPageCnt"
        Me.ReportInfoPageCnt.Style = ""
        Me.ReportInfoPageCnt.Top = 0!
        Me.ReportInfoPageCnt.Visible = False
        Me.ReportInfoPageCnt.Width = 1.489!
        '
        'ReportInfoPageNum
        '
        Me.ReportInfoPageNum.FormatString = "{PageNumber}"
        Me.ReportInfoPageNum.Height = 0.2!
        Me.ReportInfoPageNum.Left = 5.194583!
        Me.ReportInfoPageNum.Name = "ReportInfoPageNum"
        Me.ReportInfoPageNum.Style = ""
        Me.ReportInfoPageNum.Top = 0!
        Me.ReportInfoPageNum.Visible = False
        Me.ReportInfoPageNum.Width = 1.489!
        '
        'lblFront
        '
        Me.lblFront.Height = 0.1700013!
        Me.lblFront.Left = 0.09258294!
        Me.lblFront.Name = "lblFront"
        Me.lblFront.Style = "font-size: 9.75pt; text-decoration: none; ddo-char-set: 1"
        Me.lblFront.Text = "NA 835 (SP) (3/20) Required Form - Substitutes Permitted"
        Me.lblFront.Top = 0!
        Me.lblFront.Width = 5.958001!
        '
        'lblback_1
        '
        Me.lblback_1.Height = 0.1830006!
        Me.lblback_1.HyperLink = Nothing
        Me.lblback_1.Left = 0.1025829!
        Me.lblback_1.Name = "lblback_1"
        Me.lblback_1.Style = "color: Black; font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblback_1.Tag = ""
        Me.lblback_1.Text = "NA BACK 9"
        Me.lblback_1.Top = 0!
        Me.lblback_1.Visible = False
        Me.lblback_1.Width = 0.867!
        '
        'Label86
        '
        Me.Label86.Height = 0.2!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 6.984416!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; text-decorati" &
    "on: none"
        Me.Label86.Tag = ""
        Me.Label86.Text = "Page"
        Me.Label86.Top = 0!
        Me.Label86.Visible = False
        Me.Label86.Width = 0.4170001!
        '
        'lblPageNum
        '
        Me.lblPageNum.Height = 0.1569998!
        Me.lblPageNum.HyperLink = Nothing
        Me.lblPageNum.Left = 7.401416!
        Me.lblPageNum.Name = "lblPageNum"
        Me.lblPageNum.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; text-decorati" &
    "on: none"
        Me.lblPageNum.Tag = ""
        Me.lblPageNum.Text = ""
        Me.lblPageNum.Top = 0!
        Me.lblPageNum.Visible = False
        Me.lblPageNum.Width = 0.4170001!
        '
        'FamilyNOAReport_DALLAFEN_DefaultSpanish_ST113
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.Header1)
        Me.Sections.Add(Me.Header2)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size:" &
            " 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label304, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
