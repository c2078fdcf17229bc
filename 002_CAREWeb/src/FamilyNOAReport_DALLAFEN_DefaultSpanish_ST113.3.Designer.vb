Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_DefaultSpanish_ST113))
        Me.Label37.Left = 3.897!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decoration: underline; ddo-char-set: 1"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Cal-Learn (un programa de California para la educacion de los padres adolescentes que reciben asistencia monetaria):" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label37.Top = 2.015!
        Me.Label37.Width = 3.958!
        '
        'Label38
        '
        Me.Label38.Height = 0.4133353!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 4.046!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label38.Tag = ""
        Me.Label38.Text = "No puede participar en el Programa de Cal-Learn si le dijimos que no le podemos asistir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label38.Top = 2.557!
        Me.Label38.Width = 3.792!
        '
        'Label39
        '
        Me.Label39.Height = 0.3743341!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 4.047!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Solo le pagaremos los servicios de apoyode Cal-Learn si se trata de una actividad aprobada."
        Me.Label39.Top = 2.963!
        Me.Label39.Width = 3.792!
        '
        'Label40
        '
        Me.Label40.Height = 0.2799996!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 3.88!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label40.Tag = ""
        Me.Label40.Text = "*"
        Me.Label40.Top = 2.557!
        Me.Label40.Width = 0.1666667!
        '
        'Label41
        '
        Me.Label41.Height = 0.28!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 3.881!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label41.Tag = ""
        Me.Label41.Text = "*"
        Me.Label41.Top = 2.963!
        Me.Label41.Width = 0.1666667!
        '
        'Label42
        '
        Me.Label42.Height = 0.255336!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 3.895!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label42.Tag = ""
        Me.Label42.Text = "OTRA INFORMACIÓN"
        Me.Label42.Top = 3.387!
        Me.Label42.Width = 4.0!
        '
        'Label312
        '
        Me.Label312.Height = 0.3750024!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 3.905!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label312.Tag = ""
        Me.Label312.Text = "Miembros de planes de cuidado médico administrado de Medi-Cal: "
        Me.Label312.Top = 3.624!
        Me.Label312.Width = 4.018001!
        '
        'Label313
        '
        Me.Label313.Height = 0.2309999!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 3.911999!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label313.Tag = ""
        Me.Label313.Text = "Manutención de hijos y/o apoyo médico:"
        Me.Label313.Top = 4.65!
        Me.Label313.Width = 3.896!
        '
        'Label49
        '
        Me.Label49.Height = 0.1669995!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 3.926!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Planificación familiar: "
        Me.Label49.Top = 6.333001!
        Me.Label49.Width = 1.916999!
        '
        'Label52
        '
        Me.Label52.Height = 0.8579993!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 3.941!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Expediente de audiencia: "
        Me.Label52.Top = 6.991!
        Me.Label52.Width = 2.075!
        '
        'Label58
        '
        Me.Label58.Height = 0.4760009!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 3.897!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label58.Tag = ""
        Me.Label58.Text = "                                      (Secciones 10850 y 10950 del Código de Bienestar Público e Instituciones.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label58.Top = 8.257999!
        Me.Label58.Width = 4.0!
        '
        'Label59
        '
        Me.Label59.Height = 0.5249998!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.128!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label59.Tag = ""
        Me.Label59.Text = "Es posible que reciba pages en relacion al cuidado de niños para trabajar y participar en actividades aprobadas por el condado antes de esta notificación." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label59.Top = 7.812!
        Me.Label59.Width = 3.548!
        '
        'Label60
        '
        Me.Label60.Height = 0.3279999!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.128!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label60.Tag = ""
        Me.Label60.Text = "Si le dijimos que Ios pagos para sus otros servicios " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label60.Top = 8.954!
        Me.Label60.Width = 3.537!
        '
        'Label61
        '
        Me.Label61.Height = 0.5120001!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 3.866001!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label61.Tag = ""
        Me.Label61.Text = "de apoyo, se le pagarán de acuerdo a la cantidad y la manera que le indicamos en esta notificación."
        Me.Label61.Top = 0.09799999!
        Me.Label61.Width = 3.958!
        '
        'CheckBox21
        '
        Me.CheckBox21.Height = 0.1667!
        Me.CheckBox21.Left = 0.232!
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Style = ""
        Me.CheckBox21.Text = "CheckBox6"
        Me.CheckBox21.Top = 6.021!
        Me.CheckBox21.Width = 0.1806!
        '
        'CheckBox22
        '
        Me.CheckBox22.Height = 0.1667!
        Me.CheckBox22.Left = 2.371!
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Style = ""
        Me.CheckBox22.Text = "CheckBox7"
        Me.CheckBox22.Top = 6.021!
        Me.CheckBox22.Width = 0.1806!
        '
        'CheckBox23
        '
        Me.CheckBox23.Height = 0.1667!
        Me.CheckBox23.Left = 0.232!
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Style = ""
        Me.CheckBox23.Text = "CheckBox8"
        Me.CheckBox23.Top = 6.298001!
        Me.CheckBox23.Width = 0.1806!
        '
        'Label65
        '
        Me.Label65.Height = 0.1670001!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 2.135!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decoration: underline; ddo-char-set: 1"
        Me.Label65.Tag = ""
        Me.Label65.Text = "antes"
        Me.Label65.Top = 2.047!
        Me.Label65.Width = 0.4170001!
        '
        'Label62
        '
        Me.Label62.Height = 0.5329999!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 0.136!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label62.Tag = ""
        Me.Label62.Text = "Si le dijimos que los pagos para otros servicios de apoyo se iban a descontinuar, no recibirá más pagos, aunque participe en la actividad."
        Me.Label62.Top = 8.421!
        Me.Label62.Width = 3.548!
        '
        'Header2
        '
        Me.Header2.CanGrow = False
        Me.Header2.Height = 0!
        Me.Header2.KeepTogether = True
        Me.Header2.Name = "Header2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line21, Me.Line22, Me.Label3, Me.Label12, Me.Line23, Me.Label15, Me.TextBox13, Me.Label21, Me.Label22, Me.Label46, Me.Line24, Me.Label47, Me.Label51, Me.Line25, Me.Line26, Me.TextBox14, Me.TextBox15, Me.Label53, Me.TextBox16, Me.Line10, Me.Label81})
        Me.GroupFooter2.Height = 9.673!
        Me.GroupFooter2.KeepTogether = True
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Label1
        '
        Me.Label1.Height = 0.235!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.08324958!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "State of California – Health and Human Services Agency                                                                      California Department of Social Services"
        Me.Label1.Top = 0.04750013!
        Me.Label1.Width = 7.903!
        '
        'Line21
        '
        Me.Line21.Height = 0!
        Me.Line21.Left = 0.04124951!
        Me.Line21.LineWeight = 0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 0.2825002!
        Me.Line21.Width = 7.917!
        Me.Line21.X1 = 0.04124951!
        Me.Line21.X2 = 7.958249!
        Me.Line21.Y1 = 0.2825002!
        Me.Line21.Y2 = 0.2825002!
        '
        'Line22
        '
        Me.Line22.Height = 0!
        Me.Line22.Left = 0.04124951!
        Me.Line22.LineWeight = 0!
        Me.Line22.Name = "Line22"
        Me.Line22.Tag = ""
        Me.Line22.Top = 0.3175001!
        Me.Line22.Width = 7.917!
        Me.Line22.X1 = 0.04124951!
        Me.Line22.X2 = 7.958249!
        Me.Line22.Y1 = 0.3175001!
        Me.Line22.Y2 = 0.3175001!
        '
        'Label3
        '
        Me.Label3.Height = 0.4025!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.2166657!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Si usted está siendo sancionado y tiene la intención de resolver su sanción, puede ser elegible para la Etapa Uno de cuidado infantil. "
        Me.Label3.Top = 1.0515!
        Me.Label3.Width = 7.489!
        '
        'Label12
        '
        Me.Label12.Height = 0.188!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.1636658!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Arial; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Casos sancionados:"
        Me.Label12.Top = 0.7885002!
        Me.Label12.Width = 2.077!
        '
        'Line23
        '
        Me.Line23.Height = 0!
        Me.Line23.Left = 0.1506658!
        Me.Line23.LineWeight = 2.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 3.2635!
        Me.Line23.Width = 7.542!
        Me.Line23.X1 = 0.1506658!
        Me.Line23.X2 = 7.692666!
        Me.Line23.Y1 = 3.2635!
        Me.Line23.Y2 = 3.2635!
        '
        'Label15
        '
        Me.Label15.Height = 0.281!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.1986658!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Arial; font-size: 12pt; font-weight: normal; text-align: left; text-decoration: underline; ddo-char-set: 0"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Notas"
        Me.Label15.Top = 3.3675!
        Me.Label15.Width = 1.349!
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = False
        Me.TextBox13.DataField = "NOAText"
        Me.TextBox13.Height = 3.987!
        Me.TextBox13.Left = 0.1807496!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-align: left; white-space: inherit; ddo-char-set: 0; ddo-wrap-mode: inherit"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "NOAText"
        Me.TextBox13.Top = 3.6485!
        Me.TextBox13.Width = 7.548!
        '
        'Label21
        '
        Me.Label21.Height = 1.5475!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.2196656!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = resources.GetString("Label21.Text")
        Me.Label21.Top = 1.7165!
        Me.Label21.Width = 7.489!
        '
        'Label22
        '
        Me.Label22.Height = 0.2635!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.1666658!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Arial; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Servicios adicionales de cuidado infantil:"
        Me.Label22.Top = 1.4535!
        Me.Label22.Width = 3.430334!
        '
        'Label46
        '
        Me.Label46.Height = 0.4000006!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.06174958!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label46.Tag = ""
        Me.Label46.Text = "Para ver si pudiera calificar para otros programas de cuidado infantil, puede comunicarse con la oficina local de recursos e información sobre el cuidado infantil detallada a continuación:"
        Me.Label46.Top = 8.0345!
        Me.Label46.Width = 7.499333!
        '
        'Line24
        '
        Me.Line24.Height = 0!
        Me.Line24.Left = 0.0287496!
        Me.Line24.LineWeight = 0!
        Me.Line24.Name = "Line24"
        Me.Line24.Tag = ""
        Me.Line24.Top = 9.6255!
        Me.Line24.Width = 7.636333!
        Me.Line24.X1 = 0.0287496!
        Me.Line24.X2 = 7.665082!
        Me.Line24.Y1 = 9.6255!
        Me.Line24.Y2 = 9.6255!
        '
        'Label47
        '
        Me.Label47.Height = 0.1830001!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 5.64575!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Teléfono:"
        Me.Label47.Top = 8.6175!
        Me.Label47.Width = 1.139!
        '
        'Label51
        '
        Me.Label51.Height = 0.158!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.1137496!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label51.Tag = ""
        Me.Label51.Text = "Dirección:"
        Me.Label51.Top = 9.1005!
        Me.Label51.Width = 1.0!
        '
        'Line25
        '
        Me.Line25.Height = 0.4330006!
        Me.Line25.Left = 5.64575!
        Me.Line25.LineWeight = 0!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 8.6175!
        Me.Line25.Width = 0!
        Me.Line25.X1 = 5.64575!
        Me.Line25.X2 = 5.64575!
        Me.Line25.Y1 = 8.6175!
        Me.Line25.Y2 = 9.050501!
        '
        'Line26
        '
        Me.Line26.Height = 0!
        Me.Line26.Left = 0.0337496!
        Me.Line26.LineWeight = 0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 8.6175!
        Me.Line26.Width = 7.636333!
        Me.Line26.X1 = 0.0337496!
        Me.Line26.X2 = 7.670082!
        Me.Line26.Y1 = 8.6175!
        Me.Line26.Y2 = 8.6175!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "ReferralAgencyTelephone"
        Me.TextBox14.Height = 0.1920001!
        Me.TextBox14.Left = 5.68575!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "ReferralAgencyPhone"
        Me.TextBox14.Top = 8.800501!
        Me.TextBox14.Width = 1.745001!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "ReferralAgencyAddress"
        Me.TextBox15.Height = 0.226!
        Me.TextBox15.Left = 0.06174965!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "ReferralAgencyAddress"
        Me.TextBox15.Top = 9.324499!
        Me.TextBox15.Width = 7.369!
        '
        'Label53
        '
        Me.Label53.Height = 0.158!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.07174965!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label53.Tag = ""
        Me.Label53.Text = "Nombre:"
        Me.Label53.Top = 8.6425!
        Me.Label53.Width = 1.0!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "ReferralAgencyName"
        Me.TextBox16.Height = 0.1936661!
        Me.TextBox16.Left = 0.08574959!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "ReferralAgencyName"
        Me.TextBox16.Top = 8.856501!
        Me.TextBox16.Width = 5.36!
        '
        'Line10
        '
        Me.Line10.Height = 0!
        Me.Line10.Left = 0.0137496!
        Me.Line10.LineWeight = 0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 9.050501!
        Me.Line10.Width = 7.636333!
        Me.Line10.X1 = 0.0137496!
        Me.Line10.X2 = 7.650082!
        Me.Line10.Y1 = 9.050501!
        Me.Line10.Y2 = 9.050501!
        '
        'Label81
        '
        Me.Label81.Height = 0.248!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.1886658!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-align: left"
        Me.Label81.Tag = ""
        Me.Label81.Text = "Usted también puede llamar a su trabajador o manejador del caso si piensa que este aviso está equivocado."
        Me.Label81.Top = 0.4525001!
        Me.Label81.Width = 7.489!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label329, Me.TextBox7, Me.Label44, Me.Label34, Me.Label2, Me.TextBox17, Me.Label56, Me.Label57, Me.txtEffectiveDate, Me.TextBox18, Me.Line53, Me.Label244, Me.Label279, Me.Label281, Me.Label283, Me.Label287, Me.Label296, Me.Label316, Me.Label318, Me.Label321, Me.Label323, Me.Label325, Me.Label327, Me.CheckBox4, Me.CheckBox3, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox16, Me.CheckBox17, Me.CheckBox19, Me.CheckBox18, Me.Label24, Me.Label26, Me.Label54, Me.TextBox5, Me.TextBox6, Me.TextBox8, Me.Line44, Me.Line45, Me.Text335, Me.Label43, Me.Label14, Me.CheckBox5, Me.CheckBox1, Me.CheckBox2, Me.CheckBox9, Me.CheckBox24, Me.TextBox9, Me.Label291, Me.CheckBox25, Me.TextBox4, Me.Line8, Me.Line19, Me.txtPrimaryParentCityStateZip, Me.Label0, Me.Label4, Me.Line3, Me.Line5, Me.Label6, Me.Line1, Me.Line9, Me.Label5, Me.Label16, Me.Label25, Me.Line27, Me.Line29, Me.Line30, Me.Line31, Me.Line32, Me.Line33, Me.Text295, Me.txtPrimaryParentName, Me.txtFamilyID, Me.txtSpecialist, Me.txtAgencyPhone, Me.txtAgencyAddress, Me.txtAgencyCityStateZip, Me.Text236, Me.txtPrimaryParentAddress, Me.Line298, Me.Label302, Me.Label303, Me.Label8, Me.Line328, Me.Label300, Me.Label10, Me.Label301, Me.Line15, Me.Line17, Me.Label11, Me.Label28, Me.Label13, Me.Line4, Me.Line6, Me.TextBox2})
        Me.GroupHeader1.Height = 9.511667!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label329
        '
        Me.Label329.Height = 0.2538674!
        Me.Label329.HyperLink = Nothing
        Me.Label329.Left = 4.265!
        Me.Label329.Name = "Label329"
        Me.Label329.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label329.Tag = ""
        Me.Label329.Text = "Nombre del proveedor"
        Me.Label329.Top = 5.836!
        Me.Label329.Width = 1.599666!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "TrustlineDeniedProvider"
        Me.TextBox7.Height = 0.1666666!
        Me.TextBox7.Left = 4.216!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 0"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "TrustlineDeniedProvider"
        Me.TextBox7.Top = 5.669!
        Me.TextBox7.Width = 1.72!
        '
        'Label44
        '
        Me.Label44.Height = 0.9005003!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0.301!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Su autorización para 12 meses de cuidado infantil " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "terminará el _________________.  Por favor," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " comuníquese con su trabajador del condado para renovar su autorización."
        Me.Label44.Top = 4.3975!
        Me.Label44.Width = 3.5!
        '
        'Label34
        '
        Me.Label34.Height = 1.021!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.036!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Su reembolso por el cuidado infantil para " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "______________________________________________ " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "se descontinuará el  ______________________."
        Me.Label34.Top = 3.0675!
        Me.Label34.Width = 3.75!
        '
        'Label2
        '
        Me.Label2.Height = 0.1729999!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.057!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Fecha"
        Me.Label2.Top = 4.7125!
        Me.Label2.Width = 0.6610004!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "AuthorizationExpiring12MonthEffectiveDate"
        Me.TextBox17.Height = 0.1499999!
        Me.TextBox17.Left = 0.849!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "EffectiveDate"
        Me.TextBox17.Top = 4.5625!
        Me.TextBox17.Width = 1.345!
        '
        'Label56
        '
        Me.Label56.Height = 0.2210002!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 1.043!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label56.Tag = ""
        Me.Label56.Text = "Nombre del niño"
        Me.Label56.Top = 3.3825!
        Me.Label56.Width = 1.195!
        '
        'Label57
        '
        Me.Label57.Height = 0.75!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 0.311!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label57.Tag = ""
        Me.Label57.Text = "Usted ha cumplido con la definición de ""estable"" de su condado y será transferido a la Etapa Dos de cuidado infantil a partir del __________________."
        Me.Label57.Top = 5.2555!
        Me.Label57.Width = 3.5!
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.DataField = "EffectiveDate"
        Me.txtEffectiveDate.Height = 0.1890002!
        Me.txtEffectiveDate.Left = 1.548!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
        Me.txtEffectiveDate.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = "EffectiveDate"
        Me.txtEffectiveDate.Top = 3.709!
        Me.txtEffectiveDate.Width = 1.345!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "ProgramTransferEffectiveDate"
        Me.TextBox18.Height = 0.1829994!
        Me.TextBox18.Left = 1.489!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "EffectiveDate"
        Me.TextBox18.Top = 5.5665!
        Me.TextBox18.Width = 1.27!
        '
        'Line53
        '
        Me.Line53.Height = 6.497168!
        Me.Line53.Left = 3.892582!
        Me.Line53.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Line53.LineWeight = 6.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 2.950833!
        Me.Line53.Width = 0.01041818!
        Me.Line53.X1 = 3.892582!
        Me.Line53.X2 = 3.903!
        Me.Line53.Y1 = 2.950833!
        Me.Line53.Y2 = 9.448001!
        '
        'Label244
        '
        Me.Label244.Height = 0.2083333!
        Me.Label244.HyperLink = Nothing
        Me.Label244.Left = 0.059!
        Me.Label244.Name = "Label244"
        Me.Label244.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: bold; text-align: left; ddo-char-set: 0"
        Me.Label244.Tag = ""
        Me.Label244.Text = "ESTA ES LA RAZÓN:"
        Me.Label244.Top = 4.1465!
        Me.Label244.Width = 2.677333!
        '
        'Label279
        '
        Me.Label279.Height = 0.3798673!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 4.159334!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label279.Tag = ""
        Me.Label279.Text = "Su proveedor de cuidado infantil es un miembro de su unidad de asistencia de CalWORKs/Cal-Learn."
        Me.Label279.Top = 5.092867!
        Me.Label279.Width = 3.649333!
        '
        'Label281
        '
        Me.Label281.Height = 0.8541321!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 4.182334!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label281.Tag = ""
        Me.Label281.Text = "Sus ingresos son $______________ los cuales son más del 85 % del límite establecido por el Estado(basado en el ingreso medio). La ley estatal limita la elegibilidad para esta cantidad de ingresos."
        Me.Label281.Top = 6.264868!
        Me.Label281.Width = 3.621666!
        '
        'Label283
        '
        Me.Label283.Height = 0.7209993!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 0.293!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label283.Tag = ""
        Me.Label283.Text = "Usted no envió los documentos requeridos para renovar el cuidado infantil. Si aún necesita servicios de cuidado infantil, por favor, comuníquese con su trabajador."
        Me.Label283.Top = 6.4915!
        Me.Label283.Width = 3.5!
        '
        'Label287
        '
        Me.Label287.Height = 0.6780003!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 4.212!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label287.Tag = ""
        Me.Label287.Text = "Su hijo tiene 13 años o más y no tenemos información que muestre que su hijo tenga discapacidad o esté bajo supervisión de la corte para continuar recibiendo cuidado infantil."
        Me.Label287.Top = 3.844!
        Me.Label287.Width = 3.604334!
        '
        'Label296
        '
        Me.Label296.Height = 0.3460009!
        Me.Label296.HyperLink = Nothing
        Me.Label296.Left = 0.311!
        Me.Label296.Name = "Label296"
        Me.Label296.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label296.Tag = ""
        Me.Label296.Text = "Usted pidió que se descontinuaran sus reembolsos para cuidado infantil."
        Me.Label296.Top = 9.102!
        Me.Label296.Width = 3.49!
        '
        'Label316
        '
        Me.Label316.Height = 0.3668669!
        Me.Label316.HyperLink = Nothing
        Me.Label316.Left = 4.168!
        Me.Label316.Name = "Label316"
        Me.Label316.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label316.Tag = ""
        Me.Label316.Text = "Usted ya no es elegible para servicios de cuidado infantil después de la asistencia porque"
        Me.Label316.Top = 7.095!
        Me.Label316.Width = 3.615!
        '
        'Label318
        '
        Me.Label318.Height = 0.5399987!
        Me.Label318.HyperLink = Nothing
        Me.Label318.Left = 0.269!
        Me.Label318.Name = "Label318"
        Me.Label318.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label318.Tag = ""
        Me.Label318.Text = "Usted no tiene que ir actualmente a la actividad o programa de Welfare-to-Work aprobada por el condado y ha elegido no participar como voluntario."
        Me.Label318.Top = 7.170001!
        Me.Label318.Width = 3.541333!
        '
        'Label321
        '
        Me.Label321.Height = 0.3753335!
        Me.Label321.HyperLink = Nothing
        Me.Label321.Left = 0.269!
        Me.Label321.Name = "Label321"
        Me.Label321.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label321.Tag = ""
        Me.Label321.Text = "Usted no reúne los requisitos del programa deCalWORKs. (Vea las notas)."
        Me.Label321.Top = 7.802001!
        Me.Label321.Width = 3.535333!
        '
        'Label323
        '
        Me.Label323.Height = 0.8140012!
        Me.Label323.HyperLink = Nothing
        Me.Label323.Left = 0.269!
        Me.Label323.Name = "Label323"
        Me.Label323.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label323.Tag = ""
        Me.Label323.Text = resources.GetString("Label323.Text")
        Me.Label323.Top = 8.236!
        Me.Label323.Width = 3.535333!
        '
        'Label325
        '
        Me.Label325.Height = 0.4798671!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 4.244001!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label325.Tag = ""
        Me.Label325.Text = "Su(s) hijo(s) ya no necesita(n) cuidado infantil porque"
        Me.Label325.Top = 4.613!
        Me.Label325.Width = 3.539333!
        '
        'Label327
        '
        Me.Label327.Height = 0.6948674!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 4.159334!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label327.Tag = ""
        Me.Label327.Text = "A su proveedor de cuidado infantil ________________________  le negaron, cerraron o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " revocaron su solicitud para TrustLine."
        Me.Label327.Top = 5.522867!
        Me.Label327.Width = 3.683!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "NotInWelfareToWorkProgram"
        Me.CheckBox4.Height = 0.125!
        Me.CheckBox4.Left = 0.07800001!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.Top = 7.191!
        Me.CheckBox4.Width = 0.1806!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "CalWORKsRequirementNotMet"
        Me.CheckBox3.Height = 0.125!
        Me.CheckBox3.Left = 0.07800001!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.Top = 7.802001!
        Me.CheckBox3.Width = 0.1806!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "RequestedStopReimbursement"
        Me.CheckBox6.Height = 0.125!
        Me.CheckBox6.Left = 0.103!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = "CheckBox9"
        Me.CheckBox6.Top = 9.117001!
        Me.CheckBox6.Width = 0.1806!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "OverAgeLimit"
        Me.CheckBox7.Height = 0.125!
        Me.CheckBox7.Left = 4.004333!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = "CheckBox6"
        Me.CheckBox7.Top = 3.844!
        Me.CheckBox7.Width = 0.1806!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "NotEligibileForChildCare"
        Me.CheckBox8.Height = 0.125!
        Me.CheckBox8.Left = 3.996335!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = "CheckBox7"
        Me.CheckBox8.Top = 4.612867!
        Me.CheckBox8.Width = 0.1806!
        '
        'CheckBox16
        '
        Me.CheckBox16.DataField = "ProviderCalWORKsAssistance"
        Me.CheckBox16.Height = 0.125!
        Me.CheckBox16.Left = 3.996335!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = "CheckBox16"
        Me.CheckBox16.Top = 5.092867!
        Me.CheckBox16.Width = 0.1806!
        '
        'CheckBox17
        '
        Me.CheckBox17.DataField = "TrustLineDenied"
        Me.CheckBox17.Height = 0.125!
        Me.CheckBox17.Left = 3.996335!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = "CheckBox8"
        Me.CheckBox17.Top = 5.543867!
        Me.CheckBox17.Width = 0.1806!
        '
        'CheckBox19
        '
        Me.CheckBox19.DataField = "IncomeExceed"
        Me.CheckBox19.Height = 0.125!
        Me.CheckBox19.Left = 3.996335!
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = "CheckBox19"
        Me.CheckBox19.Top = 6.285867!
        Me.CheckBox19.Width = 0.1806!
        '
        'CheckBox18
        '
        Me.CheckBox18.DataField = "PostAidIneligibility"
        Me.CheckBox18.Height = 0.125!
        Me.CheckBox18.Left = 3.979001!
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = "CheckBox18"
        Me.CheckBox18.Top = 7.116!
        Me.CheckBox18.Width = 0.1806!
        '
        'Label24
        '
        Me.Label24.Height = 1.169!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.987!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = resources.GetString("Label24.Text")
    End Sub

End Class
