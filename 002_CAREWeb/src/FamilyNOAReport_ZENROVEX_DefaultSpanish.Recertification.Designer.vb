Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Recertification
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultSpanish_Recertification))
        '
        'CheckBox7
        '
        Me.CheckBox7.Top = 6.138!
        Me.CheckBox7.Width = 0.1806!
        '
        'Label481
        '
        Me.Label481.Height = 0.5833333!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 0.113!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-se" & _
    "t: 1"
        Me.Label481.Tag = ""
        Me.Label481.Text = resources.GetString("Label481.Text")
        Me.Label481.Top = 0.425!
        Me.Label481.Width = 7.8125!
        '
        'Label483
        '
        Me.Label483.Height = 0.5623335!
        Me.Label483.HyperLink = Nothing
        Me.Label483.Left = 0.113!
        Me.Label483.Name = "Label483"
        Me.Label483.Style = "color: Black; font-size: 11pt; font-style: italic; font-weight: bold; text-align:" & _
    " left"
        Me.Label483.Tag = ""
        Me.Label483.Text = resources.GetString("Label483.Text")
        Me.Label483.Top = 0.781!
        Me.Label483.Width = 7.833333!
        '
        'AppealDate
        '
        Me.AppealDate.DataField = "AppealDate"
        Me.AppealDate.Height = 0.14!
        Me.AppealDate.Left = 6.125!
        Me.AppealDate.Name = "AppealDate"
        Me.AppealDate.OutputFormat = resources.GetString("AppealDate.OutputFormat")
        Me.AppealDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-a" & _
    "lign: left; vertical-align: bottom"
        Me.AppealDate.Tag = ""
        Me.AppealDate.Text = "AppealDate"
        Me.AppealDate.Top = 0.772!
        Me.AppealDate.Width = 0.8125!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label230, Me.Label243, Me.Label254, Me.Label339, Me.Label341, Me.Label345, Me.Label347, Me.Label352, Me.Label356, Me.Label358, Me.Label360, Me.Label362, Me.Label364, Me.Label438, Me.Label443, Me.CheckBox8, Me.CheckBox9, Me.CheckBox10, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.CheckBox16, Me.CheckBox17, Me.CheckBox18})
        Me.GroupHeader2.Height = 1.9!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Label230
        '
        Me.Label230.Height = 0.2291667!
        Me.Label230.HyperLink = Nothing
        Me.Label230.Left = 0!
        Me.Label230.Name = "Label230"
        Me.Label230.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" & _
    " 0"
        Me.Label230.Tag = ""
        Me.Label230.Text = "4. RAZÓN DE LA APROBACIÓN (Marque todas las pertinentes): "
        Me.Label230.Top = 0!
        Me.Label230.Width = 5.104167!
        '
        'Label243
        '
        Me.Label243.Height = 0.21875!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 3.979528!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label243.Tag = ""
        Me.Label243.Text = "Necesidad familiar: "
        Me.Label243.Top = 0.1874999!
        Me.Label243.Width = 1.5!
        '
        'Label254
        '
        Me.Label254.Height = 0.1875!
        Me.Label254.HyperLink = Nothing
        Me.Label254.Left = 5.297!
        Me.Label254.Name = "Label254"
        Me.Label254.Style = "color: Black; font-size: 8.25pt; font-style: normal; font-weight: normal; text-al" & _
    "ign: left; ddo-char-set: 0"
        Me.Label254.Tag = ""
        Me.Label254.Text = "(No aplicable a CSPP de medio tiempo)"
        Me.Label254.Top = 0.198!
        Me.Label254.Width = 2.479167!
        '
        'Label339
        '
        Me.Label339.Height = 0.34375!
        Me.Label339.HyperLink = Nothing
        Me.Label339.Left = 0.459!
        Me.Label339.Name = "Label339"
        Me.Label339.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 0"
        Me.Label339.Tag = ""
        Me.Label339.Text = "Beneficiario de servicios de protección a los menores" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de edad"
        Me.Label339.Top = 1.231!
        Me.Label339.Width = 3.354167!
        '
        'Label341
        '
        Me.Label341.Height = 0.1875!
        Me.Label341.HyperLink = Nothing
        Me.Label341.Left = 0.459!
        Me.Label341.Name = "Label341"
        Me.Label341.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label341.Tag = ""
        Me.Label341.Text = "Beneficiario actual de la ayuda en efectivo de CalWORKs"
        Me.Label341.Top = 0.395!
        Me.Label341.Width = 3.354167!
        '
        'Label345
        '
        Me.Label345.Height = 0.4610001!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 0.48!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 0"
        Me.Label345.Tag = ""
        Me.Label345.Text = "Elegible por ingreso (tabla de cuotas familiares o límite de ingresos de referenc" & _
    "ia para la admisión a programas de educación preescolar estatal)."
        Me.Label345.Top = 0.583!
        Me.Label345.Width = 3.145833!
        '
        'Label347
        '
        Me.Label347.Height = 0.1875!
        Me.Label347.HyperLink = Nothing
        Me.Label347.Left = 0.459!
        Me.Label347.Name = "Label347"
        Me.Label347.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label347.Tag = ""
        Me.Label347.Text = "Sin hogar"
        Me.Label347.Top = 1.044!
        Me.Label347.Width = 0.6354167!
        '
        'Label352
        '
        Me.Label352.Height = 0.2400001!
        Me.Label352.HyperLink = Nothing
        Me.Label352.Left = 4.23!
        Me.Label352.Name = "Label352"
        Me.Label352.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 0"
        Me.Label352.Tag = ""
        Me.Label352.Text = "Beneficiario de servicios de protección a los menores de edad"
        Me.Label352.Top = 0.395!
        Me.Label352.Width = 3.666667!
        '
        'Label356
        '
        Me.Label356.Height = 0.3460834!
        Me.Label356.HyperLink = Nothing
        Me.Label356.Left = 4.229527!
        Me.Label356.Name = "Label356"
        Me.Label356.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 0"
        Me.Label356.Tag = ""
        Me.Label356.Text = "Niños que han sido identificados en riesgo de maltrato, abandono o explotación"
        Me.Label356.Top = 0.6979166!
        Me.Label356.Width = 3.083333!
        '
        'Label358
        '
        Me.Label358.Height = 0.1791667!
        Me.Label358.HyperLink = Nothing
        Me.Label358.Left = 4.23!
        Me.Label358.Name = "Label358"
        Me.Label358.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 0"
        Me.Label358.Tag = ""
        Me.Label358.Text = "En busca de vivienda permanente"
        Me.Label358.Top = 1.53125!
        Me.Label358.Width = 2.916667!
        '
        'Label360
        '
        Me.Label360.Height = 0.1756945!
        Me.Label360.HyperLink = Nothing
        Me.Label360.Left = 4.23!
        Me.Label360.Name = "Label360"
        Me.Label360.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 0"
        Me.Label360.Tag = ""
        Me.Label360.Text = "Participa en capacitación/educación vocacional"
        Me.Label360.Top = 1.072917!
        Me.Label360.Width = 2.916667!
        '
        'Label362
        '
        Me.Label362.Height = 0.1791667!
        Me.Label362.HyperLink = Nothing
        Me.Label362.Left = 4.23!
        Me.Label362.Name = "Label362"
        Me.Label362.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 0"
        Me.Label362.Tag = ""
        Me.Label362.Text = "Empleado o en busca de empleo"
        Me.Label362.Top = 1.3125!
        Me.Label362.Width = 2.916667!
        '
        'Label364
        '
        Me.Label364.Height = 0.1798611!
        Me.Label364.HyperLink = Nothing
        Me.Label364.Left = 4.23!
        Me.Label364.Name = "Label364"
        Me.Label364.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 0"
        Me.Label364.Tag = ""
        Me.Label364.Text = "Padre(s) con discapacidad"
        Me.Label364.Top = 1.75!
        Me.Label364.Width = 1.6875!
        '
        'Label438
        '
        Me.Label438.Height = 0.177!
        Me.Label438.HyperLink = Nothing
        Me.Label438.Left = 0.3020833!
        Me.Label438.Name = "Label438"
        Me.Label438.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" & _
    " 0"
        Me.Label438.Tag = ""
        Me.Label438.Text = "Elegibilidad familiar:  "
        Me.Label438.Top = 0.1979166!
        Me.Label438.Width = 1.635417!
        '
        'Label443
        '
        Me.Label443.Height = 0.3201389!
        Me.Label443.HyperLink = Nothing
        Me.Label443.Left = 0.46!
        Me.Label443.Name = "Label443"
        Me.Label443.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label443.Tag = ""
        Me.Label443.Text = "Niños que han sido identificados en riesgo de maltrato, abandono o explotación"
        Me.Label443.Top = 1.565!
        Me.Label443.Width = 3.072917!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "EligibleCurrentAid"
        Me.CheckBox8.Height = 0.1667!
        Me.CheckBox8.Left = 0.2822611!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = "CheckBox1"
        Me.CheckBox8.Top = 0.4048166!
        Me.CheckBox8.Width = 0.1806!
        '
        'CheckBox9
        '
        Me.CheckBox9.DataField = "EligibleIncome"
        Me.CheckBox9.Height = 0.1667!
        Me.CheckBox9.Left = 0.2822611!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = "CheckBox1"
        Me.CheckBox9.Top = 0.5833166!
        Me.CheckBox9.Width = 0.1806!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "EligibleHomeless"
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 0.282!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = "CheckBox1"
        Me.CheckBox10.Top = 1.044!
        Me.CheckBox10.Width = 0.1806!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "EligibleCPS"
        Me.CheckBox11.Height = 0.1667!
        Me.CheckBox11.Left = 0.282!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = "CheckBox1"
        Me.CheckBox11.Top = 1.253!
        Me.CheckBox11.Width = 0.1806!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "EligibleRisk"
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 0.282!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = "CheckBox1"
        Me.CheckBox12.Top = 1.5659!
        Me.CheckBox12.Width = 0.1806!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "NeedCPS"
        Me.CheckBox13.Height = 0.1667!
        Me.CheckBox13.Left = 4.031661!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = "CheckBox1"
        Me.CheckBox13.Top = 0.4062167!
        Me.CheckBox13.Width = 0.1806!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "NeedRisk"
        Me.CheckBox14.Height = 0.1667!
        Me.CheckBox14.Left = 4.031661!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = "CheckBox1"
        Me.CheckBox14.Top = 0.7201166!
        Me.CheckBox14.Width = 0.1806!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "NeedTraining"
        Me.CheckBox15.Height = 0.1667!
        Me.CheckBox15.Left = 4.032!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = "CheckBox1"
        Me.CheckBox15.Top = 1.076!
        Me.CheckBox15.Width = 0.1806!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "NeedEmployment"
        Me.CheckBox16.Height = 0.1667!
        Me.CheckBox16.Left = 4.032!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = "CheckBox1"
        Me.CheckBox16.Top = 1.316!
        Me.CheckBox16.Width = 0.1806!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "NeedHousing"
        Me.CheckBox17.Height = 0.1667!
        Me.CheckBox17.Left = 4.032!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = "CheckBox1"
        Me.CheckBox17.Top = 1.534!
        Me.CheckBox17.Width = 0.1806!
        '
        'CheckBox18
        '
        Me.CheckBox18.DataField = "NeedIncapacitated"
        Me.CheckBox18.Height = 0.1667!
        Me.CheckBox18.Left = 4.032!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = "CheckBox1"
        Me.CheckBox18.Top = 1.743!
        Me.CheckBox18.Width = 0.1806!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label227, Me.NOAText})
        Me.GroupHeader3.Height = 0.4743056!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'Label227
        '
        Me.Label227.Height = 0.1979167!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 0!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label227.Tag = ""
        Me.Label227.Text = "5. INFORMACIÓN ADICIONAL:"
        Me.Label227.Top = 0!
        Me.Label227.Width = 5.416667!
        '
        'NOAText
        '
        Me.NOAText.CanGrow = False
        Me.NOAText.DataField = "NOAText"
        Me.NOAText.Height = 0.2902778!
        Me.NOAText.Left = 0!
        Me.NOAText.Name = "NOAText"
        Me.NOAText.Style = "background-color: White; color: Black; font-size: 8.25pt; font-weight: normal; te" & _
    "xt-align: left"
        Me.NOAText.Tag = ""
        Me.NOAText.Text = "NOAText"
        Me.NOAText.Top = 0.1840278!
        Me.NOAText.Width = 7.958333!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label597, Me.Label590, Me.Line591, Me.Line592, Me.Line593, Me.Label594, Me.Text595, Me.Label596, Me.Text598, Me.Label599, Me.Label601, Me.Label603, Me.Label605, Me.Label607, Me.Label608, Me.Label609, Me.Line610, Me.Line611, Me.Label702, Me.Line703, Me.GivenDate, Me.MailedDate, Me.chckMail, Me.CheckBox21})
        Me.GroupHeader4.Height = 0.9166667!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'Label597
        '
        Me.Label597.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label597.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label597.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label597.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label597.Height = 0.5597221!
        Me.Label597.HyperLink = Nothing
        Me.Label597.Left = 0!
        Me.Label597.Name = "Label597"
        Me.Label597.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label597.Tag = ""
        Me.Label597.Text = "  "
        Me.Label597.Top = 0.1770833!
        Me.Label597.Width = 2.958333!
        '
        'Label590
        '
        Me.Label590.Height = 0.2083333!
        Me.Label590.HyperLink = Nothing
        Me.Label590.Left = 0!
        Me.Label590.Name = "Label590"
        Me.Label590.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label590.Tag = ""
        Me.Label590.Text = "6. EXPEDICIÓN DE AVISO:"
        Me.Label590.Top = 0!
        Me.Label590.Width = 2.833333!
        '
        'Line591
        '
        Me.Line591.Height = 0!
        Me.Line591.Left = 0.125!
        Me.Line591.LineWeight = 0!
        Me.Line591.Name = "Line591"
        Me.Line591.Tag = ""
        Me.Line591.Top = 0.562!
        Me.Line591.Width = 1.036806!
        Me.Line591.X1 = 0.125!
        Me.Line591.X2 = 1.161806!
        Me.Line591.Y1 = 0.562!
        Me.Line591.Y2 = 0.562!
        '
        'Line592
        '
        Me.Line592.Height = 0!
        Me.Line592.Left = 1.846!
        Me.Line592.LineWeight = 0!
        Me.Line592.Name = "Line592"
        Me.Line592.Tag = ""
        Me.Line592.Top = 0.375!
        Me.Line592.Width = 0.75!
        Me.Line592.X1 = 1.846!
        Me.Line592.X2 = 2.596!
        Me.Line592.Y1 = 0.375!
        Me.Line592.Y2 = 0.375!
        '
        'Line593
        '
        Me.Line593.Height = 0!
        Me.Line593.Left = 3.21875!
        Me.Line593.LineWeight = 0!
        Me.Line593.Name = "Line593"
        Me.Line593.Tag = ""
        Me.Line593.Top = 0.5618055!
        Me.Line593.Width = 1.429861!
        Me.Line593.X1 = 3.21875!
        Me.Line593.X2 = 4.648611!
        Me.Line593.Y1 = 0.5618055!
        Me.Line593.Y2 = 0.5618055!
        '
        'Label594
        '
        Me.Label594.Height = 0.1666667!
        Me.Label594.HyperLink = Nothing
        Me.Label594.Left = 6.583333!
        Me.Label594.Name = "Label594"
        Me.Label594.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label594.Tag = ""
        Me.Label594.Text = "Family ID:"
        Me.Label594.Top = 0.75!
        Me.Label594.Width = 0.59375!
        '
        'Text595
        '
        Me.Text595.DataField = "FamilyID"
        Me.Text595.Height = 0.1666667!
        Me.Text595.Left = 7.1875!
        Me.Text595.Name = "Text595"
        Me.Text595.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.Text595.Tag = ""
        Me.Text595.Text = "FamilyID"
        Me.Text595.Top = 0.75!
        Me.Text595.Width = 0.7083333!
        '
        'Label596
        '
        Me.Label596.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label596.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label596.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label596.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label596.Height = 0.5597221!
        Me.Label596.HyperLink = Nothing
        Me.Label596.Left = 2.958333!
        Me.Label596.Name = "Label596"
        Me.Label596.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label596.Tag = ""
        Me.Label596.Text = "  "
        Me.Label596.Top = 0.1770833!
        Me.Label596.Width = 4.875!
        '
        'Text598
        '
        Me.Text598.DataField = "TrackingNumber"
        Me.Text598.Height = 0.1666667!
        Me.Text598.Left = 3.219!
        Me.Text598.Name = "Text598"
        Me.Text598.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8.25" & _
    "pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Text598.Tag = ""
        Me.Text598.Text = "TrackingNumber"
        Me.Text598.Top = 0.375!
        Me.Text598.Width = 1.375!
        '
        'Label599
        '
        Me.Label599.Height = 0.1458333!
        Me.Label599.HyperLink = Nothing
        Me.Label599.Left = 0.115!
        Me.Label599.Name = "Label599"
        Me.Label599.Style = "color: Black; font-family: Arial Narrow; font-size: 7pt; font-weight: normal; tex" & _
    "t-align: left; ddo-char-set: 0"
        Me.Label599.Tag = ""
        Me.Label599.Text = "Iniciales del padre/madre     "
        Me.Label599.Top = 0.552!
        Me.Label599.Width = 1.448!
        '
        'Label601
        '
        Me.Label601.Height = 0.1458333!
        Me.Label601.HyperLink = Nothing
        Me.Label601.Left = 3.229!
        Me.Label601.Name = "Label601"
        Me.Label601.Style = "color: Black; font-family: Arial Narrow; font-size: 7pt; font-weight: normal; tex" & _
    "t-align: left; ddo-char-set: 0"
        Me.Label601.Tag = ""
        Me.Label601.Text = "No. de rastreo (si fuera aplicable)           "
        Me.Label601.Top = 0.552!
        Me.Label601.Width = 1.938833!
        '
        'Label603
        '
        Me.Label603.Height = 0.1766667!
        Me.Label603.HyperLink = Nothing
        Me.Label603.Left = 0.2395833!
        Me.Label603.Name = "Label603"
        Me.Label603.Style = "color: Black; font-family: Arial Narrow; font-size: 9pt; font-weight: normal; tex" & _
    "t-align: left; ddo-char-set: 0"
        Me.Label603.Tag = ""
        Me.Label603.Text = "Se entregó al padre/madre: "
        Me.Label603.Top = 0.2083333!
        Me.Label603.Width = 1.552417!
        '
        'Label605
        '
        Me.Label605.Height = 0.15625!
        Me.Label605.HyperLink = Nothing
        Me.Label605.Left = 3.264!
        Me.Label605.Name = "Label605"
        Me.Label605.Style = "color: Black; font-family: Arial Narrow; font-size: 9pt; font-weight: normal; tex" & _
    "t-align: left; ddo-char-set: 0"
        Me.Label605.Tag = ""
        Me.Label605.Text = "Se envió por correo al padre/madre : "
        Me.Label605.Top = 0.208!
        Me.Label605.Width = 2.545001!
        '
        'Label607
        '
        Me.Label607.Height = 0.15625!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 5.61!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "color: Black; font-family: Arial Narrow; font-size: 7pt; font-weight: normal; tex" & _
    "t-align: left; ddo-char-set: 0"
        Me.Label607.Tag = ""
        Me.Label607.Text = "Fecha"
        Me.Label607.Top = 0.354!
        Me.Label607.Width = 0.4166667!
        '
        'Label608
        '
        Me.Label608.Height = 0.1454167!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 1.884!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-family: Arial Narrow; font-size: 7pt; font-weight: normal; tex" & _
    "t-align: left; ddo-char-set: 0"
        Me.Label608.Tag = ""
        Me.Label608.Text = "Fecha"
        Me.Label608.Top = 0.385!
        Me.Label608.Width = 0.4166667!
        '
        'Label609
        '
        Me.Label609.Height = 0.1668333!
        Me.Label609.HyperLink = Nothing
        Me.Label609.Left = 1.792!
        Me.Label609.Name = "Label609"
        Me.Label609.Style = "color: Black; font-family: Arial Narrow; font-size: 7pt; font-weight: normal; tex" & _
    "t-align: left; ddo-char-set: 0"
        Me.Label609.Tag = ""
        Me.Label609.Text = "Iniciales de la agencia "
        Me.Label609.Top = 0.5520002!
        Me.Label609.Width = 1.165!
        '
        'Line610
        '
        Me.Line610.Height = 0!
        Me.Line610.Left = 1.792!
        Me.Line610.LineWeight = 0!
        Me.Line610.Name = "Line610"
        Me.Line610.Tag = ""
        Me.Line610.Top = 0.562!
        Me.Line610.Width = 1.030222!
        Me.Line610.X1 = 1.792!
        Me.Line610.X2 = 2.822222!
        Me.Line610.Y1 = 0.562!
        Me.Line610.Y2 = 0.562!
        '
        'Line611
        '
        Me.Line611.Height = 0!
        Me.Line611.Left = 5.44!
        Me.Line611.LineWeight = 0!
        Me.Line611.Name = "Line611"
        Me.Line611.Tag = ""
        Me.Line611.Top = 0.375!
        Me.Line611.Width = 0.75!
        Me.Line611.X1 = 5.44!
        Me.Line611.X2 = 6.19!
        Me.Line611.Y1 = 0.375!
        Me.Line611.Y2 = 0.375!
        '
        'Label702
        '
        Me.Label702.Height = 0.177!
        Me.Label702.HyperLink = Nothing
        Me.Label702.Left = 6.625!
        Me.Label702.Name = "Label702"
        Me.Label702.Style = "color: Black; font-family: Arial Narrow; font-size: 7pt; font-weight: normal; tex" & _
    "t-align: left; ddo-char-set: 0"
        Me.Label702.Tag = ""
        Me.Label702.Text = "Iniciales de la agencia "
        Me.Label702.Top = 0.552!
        Me.Label702.Width = 1.135!
        '
        'Line703
        '
        Me.Line703.Height = 0!
        Me.Line703.Left = 6.574!
        Me.Line703.LineWeight = 0!
        Me.Line703.Name = "Line703"
        Me.Line703.Tag = ""
        Me.Line703.Top = 0.562!
        Me.Line703.Width = 0.9055572!
        Me.Line703.X1 = 6.574!
        Me.Line703.X2 = 7.479557!
        Me.Line703.Y1 = 0.562!
        Me.Line703.Y2 = 0.562!
        '
        'GivenDate
        '
        Me.GivenDate.Height = 0.1666667!
        Me.GivenDate.Left = 1.792!
        Me.GivenDate.Name = "GivenDate"
        Me.GivenDate.OutputFormat = resources.GetString("GivenDate.OutputFormat")
        Me.GivenDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.GivenDate.Tag = ""
        Me.GivenDate.Text = Nothing
        Me.GivenDate.Top = 0.198!
        Me.GivenDate.Width = 0.729!
        '
        'MailedDate
        '
        Me.MailedDate.Height = 0.1666667!
        Me.MailedDate.Left = 5.446!
        Me.MailedDate.Name = "MailedDate"
        Me.MailedDate.OutputFormat = resources.GetString("MailedDate.OutputFormat")
        Me.MailedDate.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.MailedDate.Tag = ""
        Me.MailedDate.Text = Nothing
        Me.MailedDate.Top = 0.198!
        Me.MailedDate.Width = 0.739!
        '
        'chckMail
        '
        Me.chckMail.DataField = ""
        Me.chckMail.Height = 0.1667!
        Me.chckMail.Left = 3.078!
        Me.chckMail.Name = "chckMail"
        Me.chckMail.Style = "color: Black"
        Me.chckMail.Text = "CheckBox1"
        Me.chckMail.Top = 0.198!
        Me.chckMail.Width = 0.1806!
        '
        'CheckBox21
        '
        Me.CheckBox21.DataField = "Given"
        Me.CheckBox21.Height = 0.1667!
        Me.CheckBox21.Left = 0.052!
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Style = ""
        Me.CheckBox21.Text = "CheckBox1"
        Me.CheckBox21.Top = 0.208!
        Me.CheckBox21.Width = 0.1806!
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0!
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label277, Me.Label447, Me.Label448, Me.Label449, Me.Label450, Me.Label453, Me.Label389, Me.Label280, Me.Label281, Me.Label283, Me.Label285, Me.Label287, Me.Label288, Me.Label289, Me.Label297, Me.Box298, Me.Label300, Me.Label301, Me.Label305, Me.Label306, Me.Label307, Me.Label308, Me.Label309, Me.Text315, Me.Text317, Me.AppealsContactPhone, Me.Label321, Me.Label323, Me.Label324, Me.Label325, Me.Label326, Me.Label327, Me.Text332, Me.Label334, Me.Label365, Me.Line310, Me.Line311, Me.Line312, Me.Label383, Me.Label384, Me.Label385, Me.Label386, Me.Label387, Me.Label388, Me.Label390, Me.txtAgencyContact, Me.Label434, Me.Text435, Me.Label454, Me.Label455, Me.Label456, Me.Label457, Me.Label458, Me.Box459, Me.Label460, Me.Label461, Me.Line462, Me.Label463, Me.Label465, Me.Label466, Me.Label467, Me.Label468, Me.Label469, Me.Label470, Me.Label471, Me.Label472, Me.Label473, Me.Label474, Me.Label476, Me.Label478, Me.Label530, Me.Label531, Me.Label532, Me.Label540, Me.Label567, Me.Text551, Me.HearingAgencyZip, Me.AppealsFax, Me.AppealsEmail, Me.Text558, Me.Label568, Me.Label322, Me.Label328, Me.Label480, Me.HearingAgencyStreetAddress, Me.txtHearingCityStateZipCode, Me.txtAppealsContact, Me.txtHearingPhone, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox26})
        Me.GroupHeader5.Height = 9.958!
        Me.GroupHeader5.KeepTogether = True
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'Label1
        '
        Me.Label1.Height = 0.7708333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.203!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.Top = 0.272!
        Me.Label1.Width = 7.71875!
        '
        'Label277
        '
        Me.Label277.Height = 0.3229167!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 0!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center; text-decora" & _
    "tion: underline"
        Me.Label277.Tag = ""
        Me.Label277.Text = "INSTRUCCIONES PARA PRESENTAR UNA APELACIÓN"
        Me.Label277.Top = 0!
        Me.Label277.Width = 8.0!
        '
        'Label447
        '
        Me.Label447.Height = 0.2604167!
        Me.Label447.HyperLink = Nothing
        Me.Label447.Left = 0.9580005!
        Me.Label447.Name = "Label447"
        Me.Label447.Style = "color: Black; font-size: 9pt; font-style: italic; font-weight: bold; text-align: " & _
    "left; text-decoration: underline"
        Me.Label447.Tag = ""
        Me.Label447.Text = "Si no presenta una solicitud de apelación antes de  la fecha límite mencionada ant" & _
    "eriormente, perderá sus derechos"
        Me.Label447.Top = 0.84475!
        Me.Label447.Width = 7.0!
        '
        'Label448
        '
        Me.Label448.Height = 0.2708333!
        Me.Label448.HyperLink = Nothing
        Me.Label448.Left = 0.7913339!
        Me.Label448.Name = "Label448"
        Me.Label448.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label448.Tag = ""
        Me.Label448.Text = "**"
        Me.Label448.Top = 0.8343334!
        Me.Label448.Width = 0.2083333!
        '
        'Label449
        '
        Me.Label449.Height = 0.2291667!
        Me.Label449.HyperLink = Nothing
        Me.Label449.Left = 6.958!
        Me.Label449.Name = "Label449"
        Me.Label449.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label449.Tag = ""
        Me.Label449.Text = "**"
        Me.Label449.Top = 1.001!
        Me.Label449.Width = 0.1770833!
        '
        'Label450
        '
        Me.Label450.Height = 0.1979167!
        Me.Label450.HyperLink = Nothing
        Me.Label450.Left = 3.353!
        Me.Label450.Name = "Label450"
        Me.Label450.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoratio" & _
    "n: underline"
        Me.Label450.Tag = ""
        Me.Label450.Text = "FECHA LÍMITE: "
        Me.Label450.Top = 0.563!
        Me.Label450.Width = 0.9800005!
        '
        'Label453
        '
        Me.Label453.Height = 0.2395833!
        Me.Label453.HyperLink = Nothing
        Me.Label453.Left = 0.1871672!
        Me.Label453.Name = "Label453"
        Me.Label453.Style = "color: Black; font-size: 9pt; font-style: italic; font-weight: bold; text-align: " & _
    "left; text-decoration: underline"
        Me.Label453.Tag = ""
        Me.Label453.Text = "de apelación y la resolución entrará en vigor en la fecha que se indica en el reve" & _
    "rso de este Aviso de Resolución."
        Me.Label453.Top = 1.011417!
        Me.Label453.Width = 6.770833!
        '
        'Label389
        '
        Me.Label389.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label389.Height = 0.3104167!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 0.1738327!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label389.Tag = ""
        Me.Label389.Text = "  "
        Me.Label389.Top = 2.918!
        Me.Label389.Width = 3.770139!
        '
        'Label280
        '
        Me.Label280.Height = 0.2399169!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 0.007166028!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label280.Tag = ""
        Me.Label280.Text = "PASO 1:"
        Me.Label280.Top = 1.251!
        Me.Label280.Width = 0.65625!
        '
        'Label281
        '
        Me.Label281.Height = 0.25!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 0.726!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 0"
        Me.Label281.Tag = ""
        Me.Label281.Text = "Para solicitar una audiencia de apelación local, llene las siguientes casillas:"
        Me.Label281.Top = 1.251!
        Me.Label281.Width = 4.645833!
        '
        'Label283
        '
        Me.Label283.Height = 0.2291667!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 0.2467493!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.Label283.Tag = ""
        Me.Label283.Text = "Nombre del padre/madre:"
        Me.Label283.Top = 1.428417!
        Me.Label283.Width = 1.375!
        '
        'Label285
        '
        Me.Label285.Height = 0.2291667!
        Me.Label285.HyperLink = Nothing
        Me.Label285.Left = 0.2467493!
        Me.Label285.Name = "Label285"
        Me.Label285.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.Label285.Tag = ""
        Me.Label285.Text = "Dirección"
        Me.Label285.Top = 1.7305!
        Me.Label285.Width = 0.5416667!
        '
        'Label287
        '
        Me.Label287.Height = 0.2291667!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 6.236333!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.Label287.Tag = ""
        Me.Label287.Text = "Teléfono:"
        Me.Label287.Top = 1.428417!
        Me.Label287.Width = 1.333333!
        '
        'Label288
        '
        Me.Label288.Height = 0.21875!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 3.371749!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.Label288.Tag = ""
        Me.Label288.Text = "Ciudad/estado"
        Me.Label288.Top = 1.7305!
        Me.Label288.Width = 0.7708333!
        '
        'Label289
        '
        Me.Label289.Height = 0.21875!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 6.236333!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.Label289.Tag = ""
        Me.Label289.Text = "Código postal"
        Me.Label289.Top = 1.7305!
        Me.Label289.Width = 0.7291667!
        '
        'Label297
        '
        Me.Label297.Height = 0.3541667!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 0.2467493!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.Label297.Tag = ""
        Me.Label297.Text = "       Marque la casilla si tiene un representante autorizado (otra       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       persona que asi" & _
    "stirá a la audiencia en su nombre)."
        Me.Label297.Top = 2.907583!
        Me.Label297.Width = 3.635417!
        '
        'Box298
        '
        Me.Box298.BackColor = System.Drawing.Color.White
        Me.Box298.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box298.Height = 0.2027778!
        Me.Box298.Left = 0.2675827!
        Me.Box298.Name = "Box298"
        Me.Box298.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box298.Tag = ""
        Me.Box298.Top = 2.959667!
        Me.Box298.Width = 0.1402778!
        '
        'Label300
        '
        Me.Label300.Height = 0.2604167!
        Me.Label300.HyperLink = Nothing
    End Sub

End Class
