Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_DefaultSpanish_ST111))
        CType(Me.Label33, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-" &
"set: 1"
        CType(Me.Label33, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label33.Text = "No tiene que participar en las actividades."
        CType(Me.Label33, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.478!
        CType(Me.Label33, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.545!
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5503362!
        Me.Label35.HyperLink = Nothing
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.996!
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-" &
"set: 1"
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label35.Text = "Para recibir esos servicios de apoyo, tiene que participar en la actividad en que " &
"el condado le pidió que participara." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.702!
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.791667!
        CType(Me.Label311, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.6570001!
        Me.Label311.HyperLink = Nothing
        CType(Me.Label311, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.014999!
        CType(Me.Label311, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label311"
        Me.Label311.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-" &
"set: 1"
        CType(Me.Label311, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label311.Text = resources.GetString("Label311.Text")
        CType(Me.Label311, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.302!
        CType(Me.Label311, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.791667!
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3333333!
        Me.Label36.HyperLink = Nothing
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.829334!
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char" &
"-set: 1"
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label36.Text = "*"
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.7016673!
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1666667!
        CType(Me.Label37, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2106653!
        Me.Label37.HyperLink = Nothing
        CType(Me.Label37, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.848001!
        CType(Me.Label37, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char" &
"-set: 1"
        CType(Me.Label37, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label37.Text = "*"
        CType(Me.Label37, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.334665!
        CType(Me.Label37, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1666667!
        CType(Me.Label38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5423349!
        Me.Label38.HyperLink = Nothing
        CType(Me.Label38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.897!
        CType(Me.Label38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decorati" &
"on: underline; ddo-char-set: 1"
        CType(Me.Label38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label38.Text = "Cal-Learn (un programa de California para la educacion de los padres adolescentes q" &
"ue reciben asistencia monetaria):" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        CType(Me.Label38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.015!
        CType(Me.Label38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.958!
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.4133353!
        Me.Label39.HyperLink = Nothing
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.046!
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label39"
        Me.Label39.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-" &
"set: 1"
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label39.Text = "No puede participar en el Programa de Cal-Learn si le dijimos que no le podemos as" &
"istir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.557!
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.792!
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3743341!
        Me.Label40.HyperLink = Nothing
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.047!
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-" &
"set: 1"
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label40.Text = "Solo le pagaremos los servicios de apoyode Cal-Learn si se trata de una actividad a" &
"probada."
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.963!
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.792!
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2799996!
        Me.Label41.HyperLink = Nothing
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.88!
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
"set: 1"
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label41.Text = "*"
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.557!
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1666667!
        CType(Me.Label42, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.28!
        Me.Label42.HyperLink = Nothing
        CType(Me.Label42, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.881!
        CType(Me.Label42, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label42"
        Me.Label42.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
"set: 1"
        CType(Me.Label42, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label42.Text = "*"
        CType(Me.Label42, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.963!
        CType(Me.Label42, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1666667!
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.255336!
        Me.Label46.HyperLink = Nothing
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.895!
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label46"
        Me.Label46.Style = "color: Black; font-weight: bold; text-align: left"
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label46.Text = "OTRA INFORMACIÓN"
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.387!
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.0!
        CType(Me.Label312, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3750024!
        Me.Label312.HyperLink = Nothing
        CType(Me.Label312, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.905!
        CType(Me.Label312, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label312"
        Me.Label312.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
" 1"
        CType(Me.Label312, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label312.Text = "Miembros de planes de cuidado médico administrado de Medi-Cal: "
        CType(Me.Label312, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.624!
        CType(Me.Label312, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.018001!
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2309999!
        Me.Label313.HyperLink = Nothing
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.911999!
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label313"
        Me.Label313.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
" 1"
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label313.Text = "Manutención de hijos y/o apoyo médico:"
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.65!
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.896!
        CType(Me.Label49, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1669995!
        Me.Label49.HyperLink = Nothing
        CType(Me.Label49, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.926!
        CType(Me.Label49, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
" 1"
        CType(Me.Label49, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label49.Text = "Planificación familiar: "
        CType(Me.Label49, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.333001!
        CType(Me.Label49, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.916999!
        CType(Me.Label52, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.8579993!
        Me.Label52.HyperLink = Nothing
        CType(Me.Label52, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.941!
        CType(Me.Label52, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
" 1"
        CType(Me.Label52, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label52.Text = "Expediente de audiencia: "
        CType(Me.Label52, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.991!
        CType(Me.Label52, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.075!
        CType(Me.Label58, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.4760009!
        Me.Label58.HyperLink = Nothing
        CType(Me.Label58, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.897!
        CType(Me.Label58, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
" 1"
        CType(Me.Label58, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label58.Text = "                                      (Secciones 10850 y 10950 del Código de Bienestar Público e Instituciones.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        CType(Me.Label58, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.257999!
        CType(Me.Label58, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.0!
        CType(Me.Label59, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5249998!
        Me.Label59.HyperLink = Nothing
        CType(Me.Label59, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.128!
        CType(Me.Label59, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
"t: 1"
        CType(Me.Label59, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label59.Text = "Es posible que reciba pages en relacion al cuidado de niños para trabajar y partici" &
"par en actividades aprobadas por el condado antes de esta notificación." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        CType(Me.Label59, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.812!
        CType(Me.Label59, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.548!
        CType(Me.Label60, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3279999!
        Me.Label60.HyperLink = Nothing
        CType(Me.Label60, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.128!
        CType(Me.Label60, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
"t: 1"
        CType(Me.Label60, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label60.Text = "Si le dijimos que Ios pagos para sus otros servicios " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        CType(Me.Label60, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.954!
        CType(Me.Label60, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.537!
        CType(Me.Label61, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5120001!
        Me.Label61.HyperLink = Nothing
        CType(Me.Label61, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.866001!
        CType(Me.Label61, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
"t: 1"
        CType(Me.Label61, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label61.Text = "de apoyo, se le pagarán de acuerdo a la cantidad y la manera que le indicamos en est" &
"a notificación."
        CType(Me.Label61, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.09799999!
        CType(Me.Label61, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.958!
        CType(Me.CheckBox21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.232!
        CType(Me.CheckBox21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox21"
        Me.CheckBox21.Style = ""
        Me.CheckBox21.Text = "CheckBox6"
        CType(Me.CheckBox21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.021!
        CType(Me.CheckBox21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.371!
        CType(Me.CheckBox22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox22"
        Me.CheckBox22.Style = ""
        Me.CheckBox22.Text = "CheckBox7"
        CType(Me.CheckBox22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.021!
        CType(Me.CheckBox22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.232!
        CType(Me.CheckBox23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox23"
        Me.CheckBox23.Style = ""
        Me.CheckBox23.Text = "CheckBox8"
        CType(Me.CheckBox23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.298001!
        CType(Me.CheckBox23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.Label65, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1670001!
        Me.Label65.HyperLink = Nothing
        CType(Me.Label65, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.135!
        CType(Me.Label65, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label65"
        Me.Label65.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decorati" &
"on: underline; ddo-char-set: 1"
        CType(Me.Label65, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label65.Text = "antes"
        CType(Me.Label65, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.047!
        CType(Me.Label65, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4170001!
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5329999!
        Me.Label54.HyperLink = Nothing
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.136!
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label54"
        Me.Label54.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
"t: 1"
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label54.Text = "Si le dijimos que los pagos para otros servicios de apoyo se iban a descontinuar, " &
"no recibirá más pagos, aunque participe en la actividad."
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.421!
        CType(Me.Label54, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.548!
        CType(Me.Box11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 2.047!
        CType(Me.Box11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.028!
        CType(Me.Box11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box11"
        Me.Box11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New Global.System.Nullable(Of Single)(9.999999!), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0!
        CType(Me.Box11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.648!
        Me.page3_Header.DataField = ""
        Me.page3_Header.Height = 0!
        CType(Me.page3_Header, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "page3_Header"
        CType(Me.Footer2, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label8, Me.Line16, Me.Line18, Me.Label1, Me.Label3, Me.Line4, Me.Label5, Me.TextBox10, Me.Label11, Me.Label13, Me.Label12, Me.Line6, Me.Label21, Me.Label22, Me.Line10, Me.Line14, Me.TextBox14, Me.TextBox15, Me.Label24, Me.TextBox16, Me.Line13})
        Me.Footer2.Height = 9.578!
        Me.Footer2.KeepTogether = True
        CType(Me.Footer2, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "Footer2"
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.235!
        Me.Label8.HyperLink = Nothing
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.09025069!
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
": left"
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label8.Text = "State of California – Health and Human Services Agency                                                                      California Department of Social Services"
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0!
        CType(Me.Label8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.903!
        CType(Me.Line16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04825066!
        Me.Line16.LineWeight = 0!
        CType(Me.Line16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line16"
        CType(Me.Line16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2350001!
        CType(Me.Line16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.917!
        Me.Line16.X1 = 0.04825066!
        Me.Line16.X2 = 7.965251!
        Me.Line16.Y1 = 0.2350001!
        Me.Line16.Y2 = 0.2350001!
        CType(Me.Line18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04825066!
        Me.Line18.LineWeight = 0!
        CType(Me.Line18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line18"
        CType(Me.Line18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.27!
        CType(Me.Line18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.917!
        Me.Line18.X1 = 0.04825066!
        Me.Line18.X2 = 7.965251!
        Me.Line18.Y1 = 0.27!
        Me.Line18.Y2 = 0.27!
        CType(Me.Label1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3400001!
        Me.Label1.HyperLink = Nothing
        CType(Me.Label1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2057506!
        CType(Me.Label1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-ali" &
"gn: left"
        CType(Me.Label1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label1.Text = "Si usted está siendo sancionado y tiene la intención de resolver su sanción, puede s" &
"er elegible para la Etapa Uno de cuidado infantil."
        CType(Me.Label1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.746!
        CType(Me.Label1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.489!
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.188!
        Me.Label3.HyperLink = Nothing
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1527508!
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Arial; font-size: 12pt; font-weight: bold; text-align:" &
" left"
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label3.Text = "Casos Sancionados:"
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.483!
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.077!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1557508!
        Me.Line4.LineWeight = 2!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line4"
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.991!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.542!
        Me.Line4.X1 = 0.1557508!
        Me.Line4.X2 = 7.697751!
        Me.Line4.Y1 = 2.991!
        Me.Line4.Y2 = 2.991!
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.281!
        Me.Label5.HyperLink = Nothing
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2297508!
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Arial; font-size: 12pt; font-weight: normal; text-alig" &
"n: left; text-decoration: underline; ddo-char-set: 0"
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label5.Text = "Notas"
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.045!
        CType(Me.Label5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.349!
        Me.TextBox10.CanGrow = False
        CType(Me.TextBox10, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NOAText"
        CType(Me.TextBox10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 4.262!
        CType(Me.TextBox10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1877508!
        CType(Me.TextBox10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-a" &
"lign: left; white-space: inherit; ddo-char-set: 0; ddo-wrap-mode: inherit"
        CType(Me.TextBox10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox10.Text = "NOAText"
        CType(Me.TextBox10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.326!
        CType(Me.TextBox10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.548!
        CType(Me.Label11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 1.548!
        Me.Label11.HyperLink = Nothing
        CType(Me.Label11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2087506!
        CType(Me.Label11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
"ign: left"
        CType(Me.Label11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label11.Text = resources.GetString("Label11.Text")
        CType(Me.Label11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.411!
        CType(Me.Label11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.489!
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.263!
        Me.Label13.HyperLink = Nothing
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1557508!
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Arial; font-size: 12pt; font-weight: bold; text-align:" &
" left"
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label13.Text = "Servicios adicionales de cuidado infantil:"
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.148!
        CType(Me.Label13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.52125!
        CType(Me.Label12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.4000006!
        Me.Label12.HyperLink = Nothing
        CType(Me.Label12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.06875077!
        CType(Me.Label12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        CType(Me.Label12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label12.Text = "Para ver si pudiera calificar para otros programas de cuidado infantil, puede com" &
"unicarse con la oficina local de recursos e información sobre el cuidado infantil" &
" detallada a continuación:"
        CType(Me.Label12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.987!
        CType(Me.Label12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.499333!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03575076!
        Me.Line6.LineWeight = 0!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line6"
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.578!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.636333!
        Me.Line6.X1 = 0.03575076!
        Me.Line6.X2 = 7.672084!
        Me.Line6.Y1 = 9.578!
        Me.Line6.Y2 = 9.578!
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1830001!
        Me.Label21.HyperLink = Nothing
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.65275!
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
": 1"
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label21.Text = "Teléfono"
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.57!
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.139!
        CType(Me.Label22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.158!
        Me.Label22.HyperLink = Nothing
        CType(Me.Label22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.1207508!
        CType(Me.Label22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
": 1"
        CType(Me.Label22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label22.Text = "Dirección"
        CType(Me.Label22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.053!
        CType(Me.Label22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.0!
        CType(Me.Line10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.4330006!
        CType(Me.Line10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.65275!
        Me.Line10.LineWeight = 0!
        CType(Me.Line10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line10"
        CType(Me.Line10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.57!
        CType(Me.Line10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0!
        Me.Line10.X1 = 5.65275!
        Me.Line10.X2 = 5.65275!
        Me.Line10.Y1 = 8.57!
        Me.Line10.Y2 = 9.003!
        CType(Me.Line14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04075076!
        Me.Line14.LineWeight = 0!
        CType(Me.Line14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line14"
        CType(Me.Line14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.57!
        CType(Me.Line14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.636333!
        Me.Line14.X1 = 0.04075076!
        Me.Line14.X2 = 7.677084!
        Me.Line14.Y1 = 8.57!
        Me.Line14.Y2 = 8.57!
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ReferralAgencyTelephone"
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1920001!
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.69275!
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox14"
        Me.TextBox14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
": nowrap; ddo-char-set: 1"
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox14.Text = "ReferralAgencyPhone"
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.753!
        CType(Me.TextBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.745001!
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ReferralAgencyAddress"
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.226!
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.06875083!
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox15"
        Me.TextBox15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
" nowrap; ddo-char-set: 1"
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox15.Text = "ReferralAgencyAddress"
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.276999!
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.369!
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.158!
        Me.Label24.HyperLink = Nothing
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.07875082!
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
": 1"
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label24.Text = "Nombre"
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.595!
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.0!
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ReferralAgencyName"
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1936661!
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.09275075!
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox16"
        Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
" nowrap; ddo-char-set: 1"
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox16.Text = "ReferralAgencyName"
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.809!
        CType(Me.TextBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 5.36!
        CType(Me.Line13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.02075076!
        Me.Line13.LineWeight = 0!
        CType(Me.Line13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line13"
        CType(Me.Line13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 9.003!
        CType(Me.Line13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.636333!
        Me.Line13.X1 = 0.02075076!
        Me.Line13.X2 = 7.657084!
        Me.Line13.Y1 = 9.003!
        Me.Line13.Y2 = 9.003!
        CType(Me.GroupHeader1, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label43, Me.TextBox1, Me.Label281, Me.TextBox7, Me.CheckBox9, Me.Label57, Me.txtEffectiveDate, Me.txtPrimaryParentCityStateZip, Me.Label277, Me.TextBox6, Me.Label318, Me.Label244, Me.Label271, Me.Label275, Me.Label279, Me.Label289, Me.Label291, Me.Label328, Me.Label332, Me.CheckBox7, Me.CheckBox16, Me.CheckBox8, Me.CheckBox19, Me.CheckBox18, Me.CheckBox17, Me.CheckBox5, Me.Label10, Me.Label321, Me.Label15, Me.Label47, Me.Label51, Me.Label53, Me.CheckBox25, Me.Label56, Me.CheckBox26, Me.TextBox4, Me.TextBox8, Me.TextBox9, Me.Label0, Me.Label2, Me.Line3, Me.Line5, Me.Label6, Me.Line7, Me.Line9, Me.Label14, Me.Label16, Me.Label25, Me.Line26, Me.Line27, Me.Line28, Me.Line29, Me.Line30, Me.Line31, Me.Line32, Me.Line33, Me.Text295, Me.txtPrimaryParentName, Me.txtFamilyID, Me.txtSpecialist, Me.txtAgencyPhone, Me.txtAgencyAddress, Me.txtAgencyCityStateZip, Me.Text236, Me.txtPrimaryParentAddress, Me.Line298, Me.Label302, Me.Label303, Me.Label327, Me.Line328, Me.Label300, Me.Text335, Me.Label4, Me.Label301, Me.Line15, Me.Line17, Me.Line53, Me.Line45, Me.Line8, Me.Line19, Me.Label26, Me.Label28, Me.Label34, Me.Label9, Me.CheckBox1, Me.TextBox3})
        Me.GroupHeader1.Height = 9.52!
        CType(Me.GroupHeader1, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupHeader1"
        CType(Me.Label43, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 1.351!
        Me.Label43.HyperLink = Nothing
        CType(Me.Label43, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.061!
        CType(Me.Label43, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align" &
": left; ddo-char-set: 1"
        CType(Me.Label43, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label43.Text = resources.GetString("Label43.Text")
        CType(Me.Label43, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.119!
        CType(Me.Label43, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.708333!
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildName"
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.54!
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: left; white-sp" &
"ace: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox1.Text = "ChildName"
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.917!
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.569001!
        CType(Me.Label281, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 1.059!
        Me.Label281.HyperLink = Nothing
        CType(Me.Label281, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.089!
        CType(Me.Label281, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label281"
        Me.Label281.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-a" &
"lign: left"
        CType(Me.Label281, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label281.Text = resources.GetString("Label281.Text")
        CType(Me.Label281, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.508!
        CType(Me.Label281, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.874002!
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TrustLineDeniedProvider"
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2058332!
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.229!
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-space" &
": nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox7.Text = "ProviderName"
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.633!
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.417!
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NotWTWApprovedParent"
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0!
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = "CheckBox9"
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.655869!
        CType(Me.CheckBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.Label57, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1969998!
        Me.Label57.HyperLink = Nothing
        CType(Me.Label57, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.248!
        CType(Me.Label57, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label57"
        Me.Label57.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
"set: 1"
        CType(Me.Label57, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label57.Text = "Name of Provider"
        CType(Me.Label57, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.829!
        CType(Me.Label57, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.22!
        CType(Me.txtEffectiveDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "EffectiveDate"
        CType(Me.txtEffectiveDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.txtEffectiveDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.9070007!
        CType(Me.txtEffectiveDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtEffectiveDate"
        Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
        Me.txtEffectiveDate.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-c" &
"har-set: 0"
        CType(Me.txtEffectiveDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtEffectiveDate.Text = "EffectiveDate"
        CType(Me.txtEffectiveDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.575!
        CType(Me.txtEffectiveDate, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.984!
        CType(Me.txtPrimaryParentCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "CityStateZip"
        CType(Me.txtPrimaryParentCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.txtPrimaryParentCityStateZip.HyperLink = "CityStateZip"
        CType(Me.txtPrimaryParentCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.3473341!
        CType(Me.txtPrimaryParentCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtPrimaryParentCityStateZip"
        Me.txtPrimaryParentCityStateZip.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; w" &
"hite-space: nowrap; ddo-wrap-mode: nowrap"
        CType(Me.txtPrimaryParentCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtPrimaryParentCityStateZip.Text = "=([CityState]) & "" "" & ([ZipCode])"
        CType(Me.txtPrimaryParentCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.583666!
        CType(Me.txtPrimaryParentCityStateZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.625!
        CType(Me.Label277, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 1.060998!
        Me.Label277.HyperLink = Nothing
        CType(Me.Label277, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.07496732!
        CType(Me.Label277, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label277"
        Me.Label277.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
"ign: left"
        CType(Me.Label277, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label277.Text = resources.GetString("Label277.Text")
        CType(Me.Label277, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.264!
        CType(Me.Label277, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.708333!
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildSpecialNeedProofRequestDate"
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.393967!
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox6.Text = "ChildSpecialNeedProofRequestDate"
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.442!
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.6!
        CType(Me.Label318, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 1.058333!
        Me.Label318.HyperLink = Nothing
        CType(Me.Label318, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.07200065!
        CType(Me.Label318, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label318"
        Me.Label318.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
"ign: left"
        CType(Me.Label318, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label318.Text = "A partir del________________ , el cuidado infantil" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "para _______________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "es denegado."
        CType(Me.Label318, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.575!
        CType(Me.Label318, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.749666!
        CType(Me.Label244, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3269999!
        Me.Label244.HyperLink = Nothing
        CType(Me.Label244, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.06100008!
        CType(Me.Label244, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label244"
        Me.Label244.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: bold; text-alig" &
"n: left; ddo-char-set: 0"
        CType(Me.Label244, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label244.Text = "ESTA ES LA RAZÓN POR LA CUAL ESTAMOS DENEGANDO SU PETICIÓN:"
        CType(Me.Label244, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.43!
        CType(Me.Label244, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.75!
        CType(Me.Label271, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.4069998!
        Me.Label271.HyperLink = Nothing
        CType(Me.Label271, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.098001!
        CType(Me.Label271, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label271"
        Me.Label271.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
"ign: left"
        CType(Me.Label271, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label271.Text = "participando en ninguna actividad y no tiene la intención de participar en este mome" &
"nto."
        CType(Me.Label271, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.063!
        CType(Me.Label271, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.71875!
        CType(Me.Label275, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.7093334!
        Me.Label275.HyperLink = Nothing
        CType(Me.Label275, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2069672!
        CType(Me.Label275, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label275"
        Me.Label275.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
"ign: left"
        CType(Me.Label275, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label275.Text = "Su hijo___________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  tiene 13 años o más y no tiene discapacidad ni está bajo supervisión de la corte."
        CType(Me.Label275, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.446668!
        CType(Me.Label275, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.509334!
        CType(Me.Label279, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5717971!
        Me.Label279.HyperLink = Nothing
        CType(Me.Label279, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08093382!
        CType(Me.Label279, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label279"
        Me.Label279.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
"ign: left"
        CType(Me.Label279, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label279.Text = "       El proveedor de cuidado infantil es el padre,el tutor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        legal o un miembro de su unidad de asistencia de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       CalWORKs/Cal-Learn."
        CType(Me.Label279, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.325203!
        CType(Me.Label279, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.708333!
        CType(Me.Label289, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.7618667!
        Me.Label289.HyperLink = Nothing
        CType(Me.Label289, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.093!
        CType(Me.Label289, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label289"
        Me.Label289.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
"ign: left"
        CType(Me.Label289, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label289.Text = "      Usted ya no es elegible para servicios de cuidado infantil después de recibir asistencia porque"
        CType(Me.Label289, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.153!
        CType(Me.Label289, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.719332!
        CType(Me.Label291, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2301663!
        Me.Label291.HyperLink = Nothing
        CType(Me.Label291, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.066035!
        CType(Me.Label291, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label291"
        Me.Label291.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
"ign: left"
        CType(Me.Label291, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label291.Text = "     Otra: : ____________________________________"
        CType(Me.Label291, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.608833!
        CType(Me.Label291, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.831966!
        CType(Me.Label328, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.6660006!
        Me.Label328.HyperLink = Nothing
        CType(Me.Label328, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2219673!
        CType(Me.Label328, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label328"
        Me.Label328.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
"ign: left"
        CType(Me.Label328, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label328.Text = "Usted ya está recibiendo lo máximo que el condado puede reembolsar, basándose en el" &
" costo de cuidado infantil en su área, la edad de sus hijos y el tipo de proveedo" &
"r de cuidado infantil."
        CType(Me.Label328, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.901!
        CType(Me.Label328, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.583!
        CType(Me.Label332, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.743!
        Me.Label332.HyperLink = Nothing
        CType(Me.Label332, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2139672!
        CType(Me.Label332, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label332"
        Me.Label332.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
"ign: left; ddo-char-set: 1"
        CType(Me.Label332, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label332.Text = "El otro padre del niño está en el hogar y puede y está disponible para proporcionar" &
" cuidado. Este padre no está en una actividad o no tiene una condición que afect" &
"e su capacidad para cuidar al niño."
        CType(Me.Label332, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.656!
        CType(Me.Label332, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.565!
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "OverAgeLimit"
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.008001223!
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = "CheckBox7"
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.467467!
        CType(Me.CheckBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NoChildSpecialNeedProof"
        CType(Me.CheckBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2276664!
        CType(Me.CheckBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.07496732!
        CType(Me.CheckBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = "CheckBox16"
        CType(Me.CheckBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.214!
        CType(Me.CheckBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProviderAsParentGuardian"
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.06296724!
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = "CheckBox8"
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.325001!
        CType(Me.CheckBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox19, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "TrustLineDenied"
        CType(Me.CheckBox19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1999998!
        CType(Me.CheckBox19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.101965!
        CType(Me.CheckBox19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = "CheckBox19"
        CType(Me.CheckBox19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.508!
        CType(Me.CheckBox19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox18, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "IneligibleForPostAidChildCare"
        CType(Me.CheckBox18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.098001!
        CType(Me.CheckBox18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = "CheckBox18"
        CType(Me.CheckBox18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.153!
        CType(Me.CheckBox18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Other"
        CType(Me.CheckBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.098001!
        CType(Me.CheckBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = "CheckBox17"
        CType(Me.CheckBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.637!
        CType(Me.CheckBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "OverCountyReimbursement"
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.05496732!
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox5"
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.901!
        CType(Me.CheckBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.Label10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1899999!
        Me.Label10.HyperLink = Nothing
        CType(Me.Label10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.066!
        CType(Me.Label10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: bold; text-alig" &
"n: center; text-decoration: none; ddo-char-set: 0"
        CType(Me.Label10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label10.Text = "Reglas:"
        CType(Me.Label10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.119!
        CType(Me.Label10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.562!
        CType(Me.Label321, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1960004!
        Me.Label321.HyperLink = Nothing
        CType(Me.Label321, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.9730006!
        CType(Me.Label321, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label321"
        Me.Label321.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; ddo-cha" &
"r-set: 0"
        CType(Me.Label321, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label321.Text = "Fecha"
    End Sub

End Class
