Imports GrapeCity.ActiveReports.Document.Section
Imports System.Drawing
Imports GrapeCity.ActiveReports

Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST114
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_DefaultSpanish_ST114))
        Me.Label55.Width = 4.008001!
        Me.Label50.Height = 0.4299997!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 3.903!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label50.Tag = ""
        Me.Label50.Text = "                                        Su oficina local de bienestar público le dará info" &
    "rmación cuando usted la pida."
        Me.Label50.Top = 6.428!
        Me.Label50.Width = 3.958333!
        '
        'Label48
        '
        Me.Label48.Height = 1.538!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 3.903!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label48.Tag = ""
        Me.Label48.Text = resources.GetString("Label48.Text")
        Me.Label48.Top = 4.75!
        Me.Label48.Width = 3.958333!
        '
        'Label305
        '
        Me.Label305.Height = 0.6650004!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0.033!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label305.Tag = ""
        Me.Label305.Text = resources.GetString("Label305.Text")
        Me.Label305.Top = 2.147!
        Me.Label305.Width = 3.658001!
        '
        'Label306
        '
        Me.Label306.Height = 0.4139999!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.156!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label306.Tag = ""
        Me.Label306.Text = "Su asistencia monetaria/Medi-Cal no cambiará mientras espera a que se lleve a cab" &
    "o la audiencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label306.Top = 2.823!
        Me.Label306.Width = 3.51!
        '
        'Label307
        '
        Me.Label307.Height = 0.507!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 0.156!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label307.Tag = ""
        Me.Label307.Text = "Es posible que sus servicios de cuidado de niños no cambien mientras espera a que" &
    " se lleve a cabo la audiencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label307.Top = 3.315!
        Me.Label307.Width = 3.521!
        '
        'Label17
        '
        Me.Label17.Height = 0.5470004!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.175!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Sus beneficios de CalFresh no cambiarán mientras espera a que se lleve a cabo la a" &
    "udiencia o hasta el final de su período de ceniticación, lo que ocurra primero." &
    "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label17.Top = 3.972!
        Me.Label17.Width = 3.527!
        '
        'Label18
        '
        Me.Label18.Height = 0.186333!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "*"
        Me.Label18.Top = 2.823!
        Me.Label18.Width = 0.1666667!
        '
        'Label19
        '
        Me.Label19.Height = 0.172!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: n" &
    "ormal; text-align: center; ddo-char-set: 1"
        Me.Label19.Tag = ""
        Me.Label19.Text = "*"
        Me.Label19.Top = 3.315!
        Me.Label19.Width = 0.1666667!
        '
        'Label20
        '
        Me.Label20.Height = 0.3333333!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.008000001!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "*"
        Me.Label20.Top = 3.979!
        Me.Label20.Width = 0.1666667!
        '
        'Label308
        '
        Me.Label308.Height = 0.8500007!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0.185!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label308.Tag = ""
        Me.Label308.Text = "Si la decisión de la audiencia indica que estamos en lo correcto, usted nos deber" &
    "á cualquier asistencia monetaria, beneficios de CalFresh o servicios de cuidado " &
    "de niños que haya recibido de más. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label308.Top = 4.75!
        Me.Label308.Width = 3.491!
        '
        'Label309
        '
        Me.Label309.Height = 0.6380002!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0.196!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label309.Tag = ""
        Me.Label309.Text = "                                                                              Par" &
    "a que reduzcamos o descontinuemos sus beneficios antes de la audiencia, marque a" &
    " confinuación:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label309.Top = 5.258!
        Me.Label309.Width = 3.48!
        '
        'Label23
        '
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.194!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Si, reduzcan o descontinúen:"
        Me.Label23.Top = 5.896!
        Me.Label23.Width = 2.236!
        '
        'Label310
        '
        Me.Label310.Height = 0.1666667!
        Me.Label310.HyperLink = Nothing
        Me.Label310.Left = 0.398!
        Me.Label310.Name = "Label310"
        Me.Label310.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label310.Tag = ""
        Me.Label310.Text = "Asistencia monetaria "
        Me.Label310.Top = 6.121!
        Me.Label310.Width = 1.597!
        '
        'Label27
        '
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 2.597!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label27.Tag = ""
        Me.Label27.Text = "CalFresh"
        Me.Label27.Top = 6.120998!
        Me.Label27.Width = 0.789!
        '
        'Label29
        '
        Me.Label29.Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.413!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Cuidado de niños"
        Me.Label29.Top = 6.384665!
        Me.Label29.Width = 1.582!
        '
        'Label30
        '
        Me.Label30.Height = 0.4246666!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.139!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Mientras que espera la decisión de una audiencia relacionada a:"
        Me.Label30.Top = 6.632999!
        Me.Label30.Width = 3.537!
        '
        'Label32
        '
        Me.Label32.Height = 0.2090003!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.14!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "No tiene que participar en las actividades."
        Me.Label32.Top = 7.578!
        Me.Label32.Width = 3.545!
        '
        'Label33
        '
        Me.Label33.Height = 0.5503362!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 3.996!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Para recibir esos servicios de apoyo, tiene que participar en la actividad en que " &
    "el condado le pidió que participara." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label33.Top = 0.802!
        Me.Label33.Width = 3.791667!
        '
        'Label311
        '
        Me.Label311.Height = 0.6570001!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 4.015!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label311.Tag = ""
        Me.Label311.Text = resources.GetString("Label311.Text")
        Me.Label311.Top = 1.402!
        Me.Label311.Width = 3.791667!
        '
        'Label38
        '
        Me.Label38.Height = 0.3333333!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 3.829334!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label38.Tag = ""
        Me.Label38.Text = "*"
        Me.Label38.Top = 0.8016673!
        Me.Label38.Width = 0.1666667!
        '
        'Label41
        '
        Me.Label41.Height = 0.2106653!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 3.848001!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label41.Tag = ""
        Me.Label41.Text = "*"
        Me.Label41.Top = 1.434665!
        Me.Label41.Width = 0.1666667!
        '
        'Label49
        '
        Me.Label49.Height = 0.5423349!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 3.897!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline; ddo-char-set: 1"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Cal-Learn (un programa de California para la educacion de los padres adolescentes" &
    " que reciben asistencia monetaria):" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label49.Top = 2.115!
        Me.Label49.Width = 3.958!
        '
        'Label52
        '
        Me.Label52.Height = 0.4133353!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 4.046!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label52.Tag = ""
        Me.Label52.Text = "No puede participar en el Programa de Cal-Learn si le dijimos que no le podemos a" &
    "sistir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label52.Top = 2.657!
        Me.Label52.Width = 3.792!
        '
        'Label58
        '
        Me.Label58.Height = 0.3743341!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 4.047!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label58.Tag = ""
        Me.Label58.Text = "Solo le pagaremos los servicios de apoyode Cal-Learn si se trata de una actividad " &
    "aprobada."
        Me.Label58.Top = 3.063!
        Me.Label58.Width = 3.792!
        '
        'Label59
        '
        Me.Label59.Height = 0.2799996!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 3.88!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label59.Tag = ""
        Me.Label59.Text = "*"
        Me.Label59.Top = 2.657!
        Me.Label59.Width = 0.1666667!
        '
        'Label60
        '
        Me.Label60.Height = 0.28!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 3.881!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label60.Tag = ""
        Me.Label60.Text = "*"
        Me.Label60.Top = 3.063!
        Me.Label60.Width = 0.1666667!
        '
        'Label61
        '
        Me.Label61.Height = 0.255336!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 3.895!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label61.Tag = ""
        Me.Label61.Text = "OTRA INFORMACIÓN"
        Me.Label61.Top = 3.487!
        Me.Label61.Width = 4.0!
        '
        'Label312
        '
        Me.Label312.Height = 0.3750024!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 3.905!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label312.Tag = ""
        Me.Label312.Text = "Miembros de planes de cuidado médico administrado de Medi-Cal: "
        Me.Label312.Top = 3.724!
        Me.Label312.Width = 4.018001!
        '
        'Label313
        '
        Me.Label313.Height = 0.2309999!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 3.911999!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label313.Tag = ""
        Me.Label313.Text = "Manutención de hijos y/o apoyo médico:"
        Me.Label313.Top = 4.75!
        Me.Label313.Width = 3.896!
        '
        'Label71
        '
        Me.Label71.Height = 0.1669995!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 3.926!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label71.Tag = ""
        Me.Label71.Text = "Planificación familiar: "
        Me.Label71.Top = 6.433001!
        Me.Label71.Width = 1.916999!
        '
        'Label77
        '
        Me.Label77.Height = 0.8579993!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 3.941!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label77.Tag = ""
        Me.Label77.Text = "Expediente de audiencia: "
        Me.Label77.Top = 7.091!
        Me.Label77.Width = 2.075!
        '
        'Label80
        '
        Me.Label80.Height = 0.4760009!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 3.897!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label80.Tag = ""
        Me.Label80.Text = "                                      (Secciones 10850 y 10950 del Código de B" &
    "ienestar Público e Instituciones.)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label80.Top = 8.358!
        Me.Label80.Width = 4.0!
        '
        'Label81
        '
        Me.Label81.Height = 0.5249998!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.128!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label81.Tag = ""
        Me.Label81.Text = "Es posible que reciba pages en relacion al cuidado de niños para trabajar y partic" &
    "ipar en actividades aprobadas por el condado antes de esta notificación." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label81.Top = 7.912!
        Me.Label81.Width = 3.548!
        '
        'Label83
        '
        Me.Label83.Height = 0.3279999!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 0.128!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label83.Tag = ""
        Me.Label83.Text = "Si le dijimos que Ios pagos para sus otros servicios " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label83.Top = 9.054!
        Me.Label83.Width = 3.537!
        '
        'Label95
        '
        Me.Label95.Height = 0.5120001!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 3.866001!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label95.Tag = ""
        Me.Label95.Text = "de apoyo, se le pagarán de acuerdo a la cantidad y la manera que le indicamos en e" &
    "sta notificación."
        Me.Label95.Top = 0.198!
        Me.Label95.Width = 3.958!
        '
        'CheckBox1
        '
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 0.232!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox6"
        Me.CheckBox1.Top = 6.121!
        Me.CheckBox1.Width = 0.1806!
        '
        'CheckBox9
        '
        Me.CheckBox9.Height = 0.1667!
        Me.CheckBox9.Left = 2.371!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = "CheckBox7"
        Me.CheckBox9.Top = 6.121!
        Me.CheckBox9.Width = 0.1806!
        '
        'CheckBox10
        '
        Me.CheckBox10.Height = 0.1667!
        Me.CheckBox10.Left = 0.232!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = "CheckBox8"
        Me.CheckBox10.Top = 6.398001!
        Me.CheckBox10.Width = 0.1806!
        '
        'Label96
        '
        Me.Label96.Height = 0.1670001!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 2.135!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decorati" &
    "on: underline; ddo-char-set: 1"
        Me.Label96.Tag = ""
        Me.Label96.Text = "antes"
        Me.Label96.Top = 2.147!
        Me.Label96.Width = 0.4170001!
        '
        'Label97
        '
        Me.Label97.Height = 0.5329999!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 0.136!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label97.Tag = ""
        Me.Label97.Text = "Si le dijimos que los pagos para otros servicios de apoyo se iban a descontinuar, " &
    "no recibirá más pagos, aunque participe en la actividad."
        Me.Label97.Top = 8.521001!
        Me.Label97.Width = 3.548!
        '
        'Box11
        '
        Me.Box11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box11.Height = 2.047!
        Me.Box11.Left = 0.028!
        Me.Box11.Name = "Box11"
        Me.Box11.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box11.Tag = ""
        Me.Box11.Top = 0.09999999!
        Me.Box11.Width = 3.648!
        '
        'Page_3Header
        '
        Me.Page_3Header.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.TextBox10, Me.Label329, Me.Label93, Me.Label35, Me.Label34, Me.Text0, Me.TextBox19, Me.Label89, Me.TextBox11, Me.Label91, Me.TextBox13, Me.TextBox15, Me.Label43, Me.Line53, Me.Label9, Me.Label11, Me.Label271, Me.Label273, Me.Label24, Me.Label293, Me.Label294, Me.Label296, Me.Label298, Me.Label42, Me.Label62, Me.Label82, Me.Label85, Me.Label87, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.CheckBox11, Me.CheckBox16, Me.CheckBox17, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.TextBox2, Me.TextBox9, Me.TextBox12, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox20, Me.Children, Me.TextBox8, Me.TextBox14, Me.Line18, Me.Text335, Me.txtPrimaryParentCityStateZip, Me.Label0, Me.Label4, Me.Line5, Me.Line6, Me.Label6, Me.Line7, Me.Line9, Me.Label2, Me.Label16, Me.Label25, Me.Line27, Me.Line29, Me.Line30, Me.Line31, Me.Line32, Me.Line33, Me.Text295, Me.txtPrimaryParentName, Me.txtFamilyID, Me.txtSpecialist, Me.txtAgencyPhone, Me.txtAgencyAddress, Me.txtAgencyCityStateZip, Me.Text236, Me.txtPrimaryParentAddress, Me.Line298, Me.Label302, Me.Label303, Me.Label14, Me.Line328, Me.Label300, Me.Label21, Me.Label301, Me.Line15, Me.Line17, Me.Label22, Me.Label65, Me.Label70, Me.Line19, Me.TextBox22, Me.Line20})
        Me.Page_3Header.Height = 9.621!
        Me.Page_3Header.KeepTogether = True
        Me.Page_3Header.Name = "Page_3Header"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "SpecialistPhone"
        Me.TextBox1.Height = 0.1767497!
        Me.TextBox1.Left = 5.096!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "SpecialistPhone"
        Me.TextBox1.Top = 1.198!
        Me.TextBox1.Width = 2.583333!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "ProviderNameNew"
        Me.TextBox10.Height = 0.1499998!
        Me.TextBox10.Left = 1.351!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "font-family: Arial; font-size: 10.2pt; white-space: nowrap; ddo-char-set: 1; ddo-" &
    "wrap-mode: nowrap"
        Me.TextBox10.Text = "ProviderNew"
        Me.TextBox10.Top = 7.467!
        Me.TextBox10.Width = 1.598!
        '
        'Label329
        '
        Me.Label329.Height = 0.1510002!
        Me.Label329.HyperLink = Nothing
        Me.Label329.Left = 1.336!
        Me.Label329.Name = "Label329"
        Me.Label329.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 0"
        Me.Label329.Tag = ""
        Me.Label329.Text = "Nombre del proveedor"
        Me.Label329.Top = 7.617001!
        Me.Label329.Width = 1.599666!
        '
        'Label93
        '
        Me.Label93.Height = 1.265!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 0.201!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label93.Tag = ""
        Me.Label93.Text = resources.GetString("Label93.Text")
        Me.Label93.Top = 6.811!
        Me.Label93.Width = 3.592!
        '
        'Label35
        '
        Me.Label35.Height = 3.643!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 3.991!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label35.Tag = ""
        Me.Label35.Text = resources.GetString("Label35.Text")
        Me.Label35.Top = 4.493!
        Me.Label35.Width = 3.708333!
        '
        'Label34
        '
        Me.Label34.Height = 1.025!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.047!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label34.Tag = ""
        Me.Label34.Text = "A partir del_______________ el cuidado infantil para " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
        Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ha cambiado debido a la siguiente razón:"
        Me.Label34.Top = 3.795!
        Me.Label34.Width = 3.75!
        '
        'Text0
        '
        Me.Text0.CanShrink = True
        Me.Text0.DataField = "ChildName"
        Me.Text0.Height = 0.2336661!
        Me.Text0.Left = 0.06599998!
        Me.Text0.Name = "Text0"
        Me.Text0.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: center; white-s" &
    "pace: inherit; ddo-char-set: 1; ddo-wrap-mode: inherit"
        Me.Text0.Tag = ""
        Me.Text0.Text = "ChildName"
        Me.Text0.Top = 4.161!
        Me.Text0.Width = 3.444!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "RateTypeNew"
        Me.TextBox19.Height = 0.2!
        Me.TextBox19.Left = 3.067!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "font-family: Arial; font-size: 10.2pt; white-space: nowrap; ddo-char-set: 1; ddo" &
    "-wrap-mode: nowrap"
        Me.TextBox19.Text = "RateTypeNew"
        Me.TextBox19.Top = 5.195333!
        Me.TextBox19.Width = 0.5379996!
        '
        'Label89
        '
        Me.Label89.Height = 0.199501!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 2.833334!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 1"
        Me.Label89.Tag = ""
        Me.Label89.Text = "por _______ ."
        Me.Label89.Top = 5.195499!
        Me.Label89.Width = 1.000666!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "StopDate"
        Me.TextBox11.Height = 0.1350004!
        Me.TextBox11.Left = 0.472!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = resources.GetString("TextBox11.OutputFormat")
        Me.TextBox11.Style = "font-family: Arial; font-size: 10.2pt; text-align: center; white-space: nowrap; d" &
    "do-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox11.Text = "OldProviderPayDate"
        Me.TextBox11.Top = 7.793!
        Me.TextBox11.Width = 0.755!
        '
        'Label91
        '
        Me.Label91.Height = 1.355!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 0.181!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label91.Tag = ""
        Me.Label91.Text = resources.GetString("Label91.Text")
        Me.Label91.Top = 5.456!
        Me.Label91.Width = 3.632!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "ReimbursementMethodNew"
        Me.TextBox13.Height = 0.2!
        Me.TextBox13.Left = 1.786!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "font-family: Arial; font-size: 10.2pt; white-space: nowrap; ddo-char-set: 1; ddo-" &
    "wrap-mode: nowrap"
        Me.TextBox13.Text = "ReimbursementMethodNew"
        Me.TextBox13.Top = 6.408!
        Me.TextBox13.Width = 0.9910002!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "ReimbursementMethod"
        Me.TextBox15.Height = 0.1999995!
        Me.TextBox15.Left = 0.5450001!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "font-family: Arial; font-size: 10.2pt; white-space: nowrap; ddo-char-set: 1; ddo-" &
    "wrap-mode: nowrap"
        Me.TextBox15.Text = "ReimbursementMethod"
        Me.TextBox15.Top = 6.408!
        Me.TextBox15.Width = 0.9730003!
        '
        'Label43
        '
        Me.Label43.Height = 1.909!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 4.0395!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = resources.GetString("Label43.Text")
        Me.Label43.Top = 7.617001!
        Me.Label43.Width = 3.708333!
        '
        'Line53
        '
        Me.Line53.Height = 5.731!
        Me.Line53.Left = 3.9215!
        Me.Line53.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Line53.LineWeight = 6.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 3.795!
        Me.Line53.Width = 0.0!
        Me.Line53.X1 = 3.9215!
        Me.Line53.X2 = 3.9215!
        Me.Line53.Y1 = 3.795!
        Me.Line53.Y2 = 9.526!
        '
        'Label9
        '
        Me.Label9.Height = 0.2790003!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.109!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: bold; text-alig" &
    "n: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Reglas: "
        Me.Label9.Top = 7.617001!
        Me.Label9.Width = 0.5660005!
        '
        'Label11
        '
        Me.Label11.Height = 0.4619999!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.011!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: bold; text-alig" &
    "n: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "En este aviso se calcula la nueva cantidad de su reembolso para el cuidado infanti" &
    "l."
        Me.Label11.Top = 3.971!
        Me.Label11.Width = 3.668!
        '
        'Label271
        '
        Me.Label271.Height = 0.1770833!
        Me.Label271.HyperLink = Nothing
        Me.Label271.Left = 0.02300001!
        Me.Label271.Name = "Label271"
        Me.Label271.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 0"
        Me.Label271.Tag = ""
        Me.Label271.Text = "      La tasa para su cuidado infantil ha cambiado."
        Me.Label271.Top = 8.303!
        Me.Label271.Width = 3.71875!
        '
        'Label273
        '
        Me.Label273.Height = 0.1770833!
        Me.Label273.HyperLink = Nothing
        Me.Label273.Left = 0.036!
        Me.Label273.Name = "Label273"
        Me.Label273.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 0"
        Me.Label273.Tag = ""
        Me.Label273.Text = "     Su proveedor de cuidado infantil ha cambiado"
        Me.Label273.Top = 8.459001!
        Me.Label273.Width = 3.71875!
        '
        'Label24
        '
        Me.Label24.Height = 0.1875!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.046!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 0"
        Me.Label24.Tag = ""
        Me.Label24.Text = "     Otra :"
        Me.Label24.Top = 9.365!
        Me.Label24.Width = 3.708333!
        '
        'Label293
        '
        Me.Label293.Height = 0.1666667!
        Me.Label293.HyperLink = Nothing
        Me.Label293.Left = 0.046!
        Me.Label293.Name = "Label293"
        Me.Label293.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        Me.Label293.Tag = ""
        Me.Label293.Text = "LA RAZÓN ES LA SIGUIENTE:"
        Me.Label293.Top = 8.136001!
        Me.Label293.Width = 3.708333!
        '
        'Label294
        '
        Me.Label294.Height = 0.1770833!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 0.046!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 0"
        Me.Label294.Tag = ""
        Me.Label294.Text = "    La edad de su niño ha cambiado."
        Me.Label294.Top = 8.657001!
        Me.Label294.Width = 3.71875!
        '
        'Label296
        '
        Me.Label296.Height = 0.1770833!
        Me.Label296.HyperLink = Nothing
        Me.Label296.Left = 0.046!
        Me.Label296.Name = "Label296"
        Me.Label296.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 0"
        Me.Label296.Tag = ""
        Me.Label296.Text = "    Las horas de su cuidado infantil han cambiado"
        Me.Label296.Top = 8.834001!
        Me.Label296.Width = 3.71875!
        '
        'Label298
        '
        Me.Label298.Height = 0.1770833!
        Me.Label298.HyperLink = Nothing
        Me.Label298.Left = 0.02200001!
        Me.Label298.Name = "Label298"
        Me.Label298.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 0"
        Me.Label298.Tag = ""
        Me.Label298.Text = "     El Estado de California cambió los límites de pagos."
        Me.Label298.Top = 9.011001!
        Me.Label298.Width = 3.71875!
        '
        'Label42
        '
        Me.Label42.Height = 0.1770833!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.036!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 0"
        Me.Label42.Tag = ""
        Me.Label42.Text = "     Usted pidió este cambio."
        Me.Label42.Top = 9.136001!
        Me.Label42.Width = 3.708333!
        '
        'Label62
        '
        Me.Label62.Height = 0.2704997!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = -1.862645E-09!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left"
        Me.Label62.Tag = ""
        Me.Label62.Text = "     El condado ha cambiado la tasa de reembolso de"
        Me.Label62.Top = 4.925!
        Me.Label62.Width = 3.833667!
        '
        'Label82
        '
        Me.Label82.Height = 0.1875!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 0.1666667!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 1"
        Me.Label82.Tag = ""
        Me.Label82.Text = "$_____________"
        Me.Label82.Top = 5.195499!
        Me.Label82.Width = 0.9166667!
        '
        'Label85
        '
        Me.Label85.Height = 0.1875!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 1.114667!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 1"
        Me.Label85.Tag = ""
        Me.Label85.Text = "por _______"
        Me.Label85.Top = 5.195168!
        Me.Label85.Width = 1.01!
        '
        'Label87
        '
        Me.Label87.Height = 0.1875!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 1.833667!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "color: Black; font-family: Arial; font-size: 10.2pt; font-weight: normal; text-al" &
    "ign: left; ddo-char-set: 1"
        Me.Label87.Tag = ""
        Me.Label87.Text = "a $__________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label87.Top = 5.195499!
        Me.Label87.Width = 1.125!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "ChangePaymentAmount"
        Me.CheckBox2.Height = 0.125!
        Me.CheckBox2.Left = -1.862645E-09!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = "CheckBox1"
        Me.CheckBox2.Top = 4.925!
        Me.CheckBox2.Width = 0.1806!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "ChangeReimbursementMethod"
        Me.CheckBox3.Height = 0.125!
        Me.CheckBox3.Left = 0!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = "CheckBox2"
        Me.CheckBox3.Top = 5.456!
        Me.CheckBox3.Width = 0.1806!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "CalLearnMethod"
        Me.CheckBox4.Height = 0.125!
        Me.CheckBox4.Left = 0.432!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = "CheckBox1"
        Me.CheckBox4.Top = 5.641!
        Me.CheckBox4.Width = 0.1806!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "ChangeProvider"
        Me.CheckBox5.Height = 0.125!
        Me.CheckBox5.Left = 0!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = "CheckBox4"
        Me.CheckBox5.Top = 6.811!
        Me.CheckBox5.Width = 0.1806!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "CalWORKsProvider"
        Me.CheckBox6.Height = 0.125!
        Me.CheckBox6.Left = 1.743!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = "CheckBox1"
    End Sub
End Class
