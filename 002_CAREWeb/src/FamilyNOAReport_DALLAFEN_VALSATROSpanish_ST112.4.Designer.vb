Partial Public Class FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST112))
        Me.TextBox16.Top = 6.291999!
        Me.TextBox16.Width = 0.9893048!
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.1873326!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 6.052!
        Me.Line5.Width = 3.603999!
        Me.Line5.X1 = 0.1873326!
        Me.Line5.X2 = 3.791332!
        Me.Line5.Y1 = 6.052!
        Me.Line5.Y2 = 6.052!
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.177!
        Me.Line7.LineWeight = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 5.802!
        Me.Line7.Width = 3.614582!
        Me.Line7.X1 = 0.177!
        Me.Line7.X2 = 3.791582!
        Me.Line7.Y1 = 5.802!
        Me.Line7.Y2 = 5.802!
        Me.TextBox17.CanGrow = False
        Me.TextBox17.DataField = "MonthRate2"
        Me.TextBox17.Height = 0.125!
        Me.TextBox17.Left = 2.751!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
                            "-align: left; ddo-char-set: 1"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "MonthRate"
        Me.TextBox17.Top = 6.291999!
        Me.TextBox17.Width = 1.041!
        Me.Line18.Height = 0.2500019!
        Me.Line18.Left = 1.593333!
        Me.Line18.LineWeight = 0.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 5.802!
        Me.Line18.Width = 0.0!
        Me.Line18.X1 = 1.593333!
        Me.Line18.X2 = 1.593333!
        Me.Line18.Y1 = 5.802!
        Me.Line18.Y2 = 6.052002!
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 0.176!
        Me.Line19.LineWeight = 0.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 6.177001!
        Me.Line19.Width = 3.614582!
        Me.Line19.X1 = 0.176!
        Me.Line19.X2 = 3.790582!
        Me.Line19.Y1 = 6.177001!
        Me.Line19.Y2 = 6.177001!
        Me.Label58.Height = 0.125!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0.1870002!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
                           ": 1"
        Me.Label58.Tag = ""
        Me.Label58.Text = "Tarifa por hora:"
        Me.Label58.Top = 6.769!
        Me.Label58.Width = 0.88625!
        Me.Label64.Height = 0.125!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 0.187!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
                           ": 1"
        Me.Label64.Tag = ""
        Me.Label64.Text = "Horas de cuidado:"
        Me.Label64.Top = 6.666999!
        Me.Label64.Width = 0.8430007!
        Me.Label65.Height = 0.125!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 2.074001!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
                           ": 1"
        Me.Label65.Tag = ""
        Me.Label65.Text = "Tarifa por mes:"
        Me.Label65.Top = 6.884!
        Me.Label65.Width = 0.88625!
        Me.Label70.Height = 0.125!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 0.1870002!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
                           ": 1"
        Me.Label70.Tag = ""
        Me.Label70.Text = "Tarifa por semana:"
        Me.Label70.Top = 6.894!
        Me.Label70.Width = 0.88625!
        Me.Label71.Height = 0.125!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 2.062999!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
                           ": 1"
        Me.Label71.Tag = ""
        Me.Label71.Text = "Tarifa por día:"
        Me.Label71.Top = 6.769001!
        Me.Label71.Width = 0.88625!
        Me.Label77.Height = 0.125!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 1.635665!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
                           ": 1"
        Me.Label77.Tag = ""
        Me.Label77.Text = "Nombre del proveedor:"
        Me.Label77.Top = 6.416999!
        Me.Label77.Width = 1.333333!
        Me.Label80.Height = 0.125!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 0.1773326!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
                           ": 1"
        Me.Label80.Tag = ""
        Me.Label80.Text = "Nombre del niño:"
        Me.Label80.Top = 6.416999!
        Me.Label80.Width = 1.25!
        Me.TextBox18.CanGrow = False
        Me.TextBox18.DataField = "ChildName3"
        Me.TextBox18.Height = 0.1459999!
        Me.TextBox18.Left = 0.177!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
                             "-align: left"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "ChildName"
        Me.TextBox18.Top = 6.541999!
        Me.TextBox18.Width = 1.416667!
        Me.TextBox19.CanGrow = False
        Me.TextBox19.DataField = "ProviderName3"
        Me.TextBox19.Height = 0.125!
        Me.TextBox19.Left = 1.635333!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
                             "-align: left"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "ProviderName"
        Me.TextBox19.Top = 6.541999!
        Me.TextBox19.Width = 2.093668!
        Me.TextBox20.CanGrow = False
        Me.TextBox20.DataField = "ChildCareHours3"
        Me.TextBox20.Height = 0.125!
        Me.TextBox20.Left = 1.083!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
                             "-align: left"
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "ChildCareHours"
        Me.TextBox20.Top = 6.666999!
        Me.TextBox20.Width = 2.646!
        Me.TextBox21.CanGrow = False
        Me.TextBox21.DataField = "HourRate3"
        Me.TextBox21.Height = 0.125!
        Me.TextBox21.Left = 1.073!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
                             "-align: left; ddo-char-set: 1"
        Me.TextBox21.Tag = ""
        Me.TextBox21.Text = "HourRate"
        Me.TextBox21.Top = 6.769001!
        Me.TextBox21.Width = 0.99!
        Me.TextBox22.CanGrow = False
        Me.TextBox22.DataField = "DayRate3"
        Me.TextBox22.Height = 0.125!
        Me.TextBox22.Left = 2.762!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
                             "-align: left; ddo-char-set: 1"
        Me.TextBox22.Tag = ""
        Me.TextBox22.Text = "DayRate"
        Me.TextBox22.Top = 6.759!
        Me.TextBox22.Width = 1.041!
        Me.TextBox23.CanGrow = False
        Me.TextBox23.DataField = "WeekRate3"
        Me.TextBox23.Height = 0.125!
        Me.TextBox23.Left = 1.073!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
                             "-align: left; ddo-char-set: 1"
        Me.TextBox23.Tag = ""
        Me.TextBox23.Text = "WeekRate"
        Me.TextBox23.Top = 6.894001!
        Me.TextBox23.Width = 0.9893048!
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 0.1873326!
        Me.Line20.LineWeight = 0.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 6.666999!
        Me.Line20.Width = 3.604!
        Me.Line20.X1 = 0.1873326!
        Me.Line20.X2 = 3.791333!
        Me.Line20.Y1 = 6.666999!
        Me.Line20.Y2 = 6.666999!
        Me.Line21.Height = 0.0!
        Me.Line21.Left = 0.177!
        Me.Line21.LineWeight = 0.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 6.416999!
        Me.Line21.Width = 3.614582!
        Me.Line21.X1 = 0.177!
        Me.Line21.X2 = 3.791582!
        Me.Line21.Y1 = 6.416999!
        Me.Line21.Y2 = 6.416999!
        Me.TextBox24.CanGrow = False
        Me.TextBox24.DataField = "MonthRate3"
        Me.TextBox24.Height = 0.125!
        Me.TextBox24.Left = 2.762!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
                             "-align: left; ddo-char-set: 1"
        Me.TextBox24.Tag = ""
        Me.TextBox24.Text = "MonthRate"
        Me.TextBox24.Top = 6.894001!
        Me.TextBox24.Width = 1.041!
        Me.Line25.Height = 0.2500033!
        Me.Line25.Left = 1.593333!
        Me.Line25.LineWeight = 0.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 6.416999!
        Me.Line25.Width = 0.0!
        Me.Line25.X1 = 1.593333!
        Me.Line25.X2 = 1.593333!
        Me.Line25.Y1 = 6.416999!
        Me.Line25.Y2 = 6.667002!
        Me.Line26.Height = 0.0!
        Me.Line26.Left = 0.177!
        Me.Line26.LineWeight = 0.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 7.019!
        Me.Line26.Width = 3.614582!
        Me.Line26.X1 = 0.177!
        Me.Line26.X2 = 3.791582!
        Me.Line26.Y1 = 7.019!
        Me.Line26.Y2 = 7.019!
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 0.177!
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 6.791999!
        Me.Line9.Width = 3.614582!
        Me.Line9.X1 = 0.177!
        Me.Line9.X2 = 3.791582!
        Me.Line9.Y1 = 6.791999!
        Me.Line9.Y2 = 6.791999!
        '
        'NOAHeader
        '
        Me.NOAHeader.Height = 0.0!
        Me.NOAHeader.Name = "NOAHeader"
        Me.NOAHeader.Visible = False
        '
        'NOAFooter
        '
        Me.NOAFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label55, Me.Label48, Me.Label45, Me.Label109, Me.Label50, Me.Label7, Me.Label304, Me.Box11, Me.Label305, Me.Label306, Me.Label307, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label308, Me.Label310, Me.Label27, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label311, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label3, Me.Label5, Me.Label41, Me.Label42, Me.Label312, Me.Label313, Me.Label49, Me.Label52, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label72, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Label78, Me.Label79, Me.Label82, Me.Line83, Me.Label85, Me.Label87, Me.Label89, Me.Label91, Me.Line92, Me.Label93, Me.Line94, Me.Line95, Me.Line96, Me.Line97, Me.Line98, Me.Label102, Me.Label104, Me.Label105, Me.Line106, Me.Line107, Me.Label110, Me.Line111, Me.Line112, Me.Line113, Me.Line114, Me.Line115, Me.Line116, Me.Line117, Me.Line118, Me.Line119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label131, Me.Label132, Me.Line133, Me.Line134, Me.Line135, Me.Line136, Me.Label137, Me.Label138, Me.Label139, Me.Label140, Me.Label141, Me.Line142, Me.txtHearingAddress1, Me.txtHearingAddress2, Me.txtHearingCityStateZipCode, Me.txtLocalLegalAidAddress1, Me.txtLocalLegalAidAddress, Me.txtLocalLegalAidCityStateZipCode, Me.Label314, Me.Label9, Me.Label315, Me.Label316, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox9, Me.CheckBox10})
        Me.NOAFooter.Height = 10.16667!
        Me.NOAFooter.Name = "NOAFooter"
        '
        'Label55
        '
        Me.Label55.Height = 0.9166667!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.0!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label55.Tag = ""
        Me.Label55.Text = resources.GetString("Label55.Text")
        Me.Label55.Top = 9.083333!
        Me.Label55.Width = 4.125!
        '
        'Label48
        '
        Me.Label48.Height = 0.75!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.0!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label48.Tag = ""
        Me.Label48.Text = resources.GetString("Label48.Text")
        Me.Label48.Top = 8.083333!
        Me.Label48.Width = 3.916667!
        '
        'Label45
        '
        Me.Label45.Height = 0.5!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0.0!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label45.Tag = ""
        Me.Label45.Text = resources.GetString("Label45.Text")
        Me.Label45.Top = 7.583333!
        Me.Label45.Width = 4.166667!
        '
        'Label109
        '
        Me.Label109.Height = 0.125!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 4.291667!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label109.Tag = ""
        Me.Label109.Text = "NOMBRE DE LA PERSONA A  A QUIEN LE NEGARON, CAMBIARON O PARRON LOS BENEFICIOS"
        Me.Label109.Top = 6.875!
        Me.Label109.Width = 3.708333!
        '
        'Label50
        '
        Me.Label50.Height = 0.25!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.0!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label50.Tag = ""
        Me.Label50.Text = "                                       La oficina de bienestar le dará informaci" &
            "ón cuando usted la pida."
        Me.Label50.Top = 8.833333!
        Me.Label50.Width = 3.916667!
        '
        'Label7
        '
        Me.Label7.Height = 0.75!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.04166668!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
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
        Me.Label304.Text = "SU DERECHO A UNA AUDIENCIA"
        Me.Label304.Top = 0.04166668!
        Me.Label304.Width = 4.083333!
        '
        'Box11
        '
        Me.Box11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Height = 1.083333!
        Me.Box11.Left = 0.0!
        Me.Box11.Name = "Box11"
        Me.Box11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box11.Tag = ""
        Me.Box11.Top = 0.0!
        Me.Box11.Width = 4.166667!
        '
        'Label305
        '
        Me.Label305.Height = 0.4583333!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0.0!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label305.Tag = ""
        Me.Label305.Text = resources.GetString("Label305.Text")
        Me.Label305.Top = 1.208333!
        Me.Label305.Width = 4.166667!
        '
        'Label306
        '
        Me.Label306.Height = 0.2916667!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.1666667!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label306.Tag = ""
        Me.Label306.Text = "Su asistencia monetaria/Medi-Cal no cambiará mientras espera a que se lleve a cabo" &
            " la audiencia."
        Me.Label306.Top = 1.666667!
        Me.Label306.Width = 3.5!
        '
        'Label307
        '
        Me.Label307.Height = 0.2916667!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 0.1666667!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label307.Tag = ""
        Me.Label307.Text = "Es posible que sus servicios de cuidado de niños no cambien mientras espera a que " &
            "se lleve a cabo la audiencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label307.Top = 1.958333!
        Me.Label307.Width = 3.5!
        '
        'Label17
        '
        Me.Label17.Height = 0.4583333!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.1666667!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Sus estampillas para comida no cambiarán mientras espera a que se lleve a cabo la " &
            "audiencia o hasta el final de su período de certificación, lo que ocurra antes." &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label17.Top = 2.25!
        Me.Label17.Width = 3.5!
        '
        'Label18
        '
        Me.Label18.Height = 0.2916667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label18.Tag = ""
        Me.Label18.Text = "*"
        Me.Label18.Top = 1.666667!
        Me.Label18.Width = 0.1666667!
        '
        'Label19
        '
        Me.Label19.Height = 0.2916667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.0!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label19.Tag = ""
        Me.Label19.Text = "*"
        Me.Label19.Top = 1.958333!
        Me.Label19.Width = 0.1666667!
        '
        'Label20
        '
        Me.Label20.Height = 0.4583333!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label20.Tag = ""
        Me.Label20.Text = "*"
        Me.Label20.Top = 2.25!
        Me.Label20.Width = 0.1666667!
        '
        'Label308
        '
        Me.Label308.Height = 0.75!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0.0!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label308.Tag = ""
        Me.Label308.Text = resources.GetString("Label308.Text")
        Me.Label308.Top = 2.833333!
        Me.Label308.Width = 4.0!
        '
        'Label310
        '
        Me.Label310.Height = 0.1666667!
        Me.Label310.HyperLink = Nothing
        Me.Label310.Left = 0.2083333!
        Me.Label310.Name = "Label310"
        Me.Label310.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label310.Tag = ""
        Me.Label310.Text = "Asist. monetaria"
        Me.Label310.Top = 3.625!
        Me.Label310.Width = 1.0!
        '
        'Label27
        '
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 1.458333!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Estamp. para comida"
        Me.Label27.Top = 3.625!
        Me.Label27.Width = 1.291667!
        '
        'Label29
        '
        Me.Label29.Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 3.042!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Cuidado de niños"
        Me.Label29.Top = 3.63!
        Me.Label29.Width = 1.083333!
        '
        'Label30
        '
        Me.Label30.Height = 0.1666667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.0!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Mientras que espera la decisión de una audiencia relacionada a:"
        Me.Label30.Top = 3.916667!
        Me.Label30.Width = 4.166667!
        '
        'Label31
        '
        Me.Label31.Height = 0.1666667!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.0!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoration" &
            ": underline"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Programa para la Transición de la Asistencia Pública al Trabajo"
        Me.Label31.Top = 4.083333!
        Me.Label31.Width = 4.166667!
        '
        'Label32
        '
        Me.Label32.Height = 0.1666667!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.0!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "No tiene que participar en las actividades."
        Me.Label32.Top = 4.458333!
        Me.Label32.Width = 4.0!
        '
        'Label33
        '
        Me.Label33.Height = 0.2916667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.1666667!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Para recibir esos servicios de apoyo, tiene que participar en la actvidad en que el" &
            " condado le pidió que participara." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label33.Top = 5.5!
        Me.Label33.Width = 3.791667!
        '
        'Label311
        '
        Me.Label311.Height = 0.4583333!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 0.1666667!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label311.Tag = ""
        Me.Label311.Text = resources.GetString("Label311.Text")
        Me.Label311.Top = 5.791667!
        Me.Label311.Width = 3.791667!
        '
        'Label35
        '
        Me.Label35.Height = 0.2916667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.0!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label35.Tag = ""
        Me.Label35.Text = "*"
        Me.Label35.Top = 5.5!
        Me.Label35.Width = 0.1666667!
        '
        'Label36
        '
        Me.Label36.Height = 0.4583333!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.0!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label36.Tag = ""
        Me.Label36.Text = "*"
        Me.Label36.Top = 5.791667!
        Me.Label36.Width = 0.1666667!
        '
        'Label37
        '
        Me.Label37.Height = 0.3333333!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.0!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoration" &
            ": underline"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Cal-Learn (un programa de California para la educación de los" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "padres adolesce" &
    "ntes que reciben asistencia monetaria):"
        Me.Label37.Top = 6.333333!
        Me.Label37.Width = 4.166667!
        '
        'Label38
        '
        Me.Label38.Height = 0.2916667!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.1666667!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label38.Tag = ""
        Me.Label38.Text = "No puede participar en el Programa de Cal-Learn si le dijimos que no le podemos as" &
            "istir."
        Me.Label38.Top = 6.666667!
        Me.Label38.Width = 3.583333!
        '
        'Label3
        '
        Me.Label3.Height = 0.2916667!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.1666667!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Solamente pagaremos los servicios de apoyo de Cal-Learn si se trata de una activida" &
            "d aprobada."
        Me.Label3.Top = 6.958333!
        Me.Label3.Width = 3.583333!
        '
        'Label5
        '
        Me.Label5.Height = 0.2916667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label5.Tag = ""
        Me.Label5.Text = "*"
        Me.Label5.Top = 6.666667!
        Me.Label5.Width = 0.1666667!
        '
        'Label41
        '
        Me.Label41.Height = 0.2916667!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.0!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label41.Tag = ""
        Me.Label41.Text = "*"
        Me.Label41.Top = 6.958333!
        Me.Label41.Width = 0.1666667!
        '
        'Label42
        '
        Me.Label42.Height = 0.1666667!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.0!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label42.Tag = ""
        Me.Label42.Text = "OTRA INFORMACION"
        Me.Label42.Top = 7.375!
        Me.Label42.Width = 4.166667!
        '
        'Label312
        '
        Me.Label312.Height = 0.1666667!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 0.0!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label312.Tag = ""
        Me.Label312.Text = "Miembros de planes de cuidado médico administrado de Medi-Cal:"
        Me.Label312.Top = 7.583333!
        Me.Label312.Width = 3.208333!
        '
        'Label313
        '
        Me.Label313.Height = 0.125!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 0.0!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label313.Tag = ""
        Me.Label313.Text = "Mantenimiento de niños y/o en relación al cuidado de la salud:"
        Me.Label313.Top = 8.083333!
        Me.Label313.Width = 3.041667!
        '
        'Label49
        '
        Me.Label49.Height = 0.125!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.0!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Planificación familiar:"
        Me.Label49.Top = 8.833333!
        Me.Label49.Width = 1.083333!
        '
        'Label52
        '
        Me.Label52.Height = 0.125!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0.0!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Expediente de audiencia:"
        Me.Label52.Top = 9.083333!
        Me.Label52.Width = 1.25!
        '
        'Label59
        '
        Me.Label59.Height = 0.2916667!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.0!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label59.Tag = ""
        Me.Label59.Text = "Es posible que reciba pagos en relación al cuidado de niños para trabajar y partic" &
            "ipar en actividades aprobadas por el condado antes de esta notificación."
        Me.Label59.Top = 4.625!
        Me.Label59.Width = 4.0!
        '
        'Label60
        '
        Me.Label60.Height = 0.2916667!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.0!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label60.Tag = ""
        Me.Label60.Text = "Si le dijimos que los pagos para sus otros servicios de apoyo pararían, no recibirá" &
            " más pagos, aunque participe en la actividad."
        Me.Label60.Top = 4.916667!
        Me.Label60.Width = 4.0!
        '
        'Label61
        '
        Me.Label61.Height = 0.2916667!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.0!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label61.Tag = ""
        Me.Label61.Text = "Si le dijimos que pagaríamos sus otros servicios de apoyo, se le pagarán de acuerdo" &
            " a la cantidad y de la manera que le indicamos en esta notificación."
        Me.Label61.Top = 5.208333!
        Me.Label61.Width = 4.0!
        '
        'Label62
        '
        Me.Label62.Height = 0.25!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 4.25!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label62.Tag = ""
        Me.Label62.Text = "PARA SOLICITAR UNA AUDIENCIA:"
        Me.Label62.Top = 0.04166668!
        Me.Label62.Width = 3.729001!
        '
        'Label63
        '
        Me.Label63.Height = 0.1666667!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 4.416667!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label63.Tag = ""
        Me.Label63.Text = "Complete esta página."
        Me.Label63.Top = 0.3333333!
        Me.Label63.Width = 3.583333!
        '
        'Label66
        '
        Me.Label66.Height = 0.2916667!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 4.416667!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label66.Tag = ""
        Me.Label66.Text = "Haga una copia de ambos lados de esta hoja para sus expedientes.  Si la pide, su t" &
            "rabajador le dará una copia de esta hoja."
        Me.Label66.Top = 0.5!
        Me.Label66.Width = 3.583333!
        '
        'Label67
        '
        Me.Label67.Height = 0.1666667!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 4.416667!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label67.Tag = ""
        Me.Label67.Text = "Envíe o lleve esta hoja a:"
        Me.Label67.Top = 0.7916667!
        Me.Label67.Width = 3.583333!
        '
        'Label68
        '
        Me.Label68.Height = 0.5833333!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 4.416667!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label68.Tag = ""
        Me.Label68.Text = "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Llame gratuitamente al: 1-800-952-5253. Las personas sordas/con problemas del habl" &
    "a que usan TDD* pueden llamar al 1-800-952-8349."
        Me.Label68.Top = 1.541667!
        Me.Label68.Width = 3.583333!
        '
        'Label69
        '
        Me.Label69.Height = 0.8333333!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 4.25!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label69.Tag = ""
        Me.Label69.Text = resources.GetString("Label69.Text")
        Me.Label69.Top = 2.125!
        Me.Label69.Width = 3.75!
        '
        'Label72
        '
        Me.Label72.Height = 0.2916667!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 4.25!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label72.Tag = ""
        Me.Label72.Text = "Si no quiere ir a la audiencia solo, puede llevar a un amigo o a otra persona con " &
            "usted."
        Me.Label72.Top = 3.541667!
        Me.Label72.Width = 3.75!
        '
        'Label73
        '
        Me.Label73.Height = 0.1666667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 4.25!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label73.Tag = ""
        Me.Label73.Text = "*"
        Me.Label73.Top = 0.3333333!
        Me.Label73.Width = 0.1666667!
        '
        'Label74
        '
        Me.Label74.Height = 0.2916667!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 4.25!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label74.Tag = ""
        Me.Label74.Text = "*"
        Me.Label74.Top = 0.5!
        Me.Label74.Width = 0.1666667!
        '
        'Label75
        '
        Me.Label75.Height = 0.1666667!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 4.25!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label75.Tag = ""
        Me.Label75.Text = "*"
        Me.Label75.Top = 0.7916667!
        Me.Label75.Width = 0.1666667!
        '
        'Label76
        '
        Me.Label76.Height = 0.4166667!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 4.25!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label76.Tag = ""
        Me.Label76.Text = "*"
        Me.Label76.Top = 1.708333!
        Me.Label76.Width = 0.1666667!
        '
        'Label78
        '
        Me.Label78.Height = 0.1666667!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 4.25!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label78.Tag = ""
        Me.Label78.Text = "PETICION PARA UNA AUDIENCIA"
        Me.Label78.Top = 3.875!
    End Sub
End Class
