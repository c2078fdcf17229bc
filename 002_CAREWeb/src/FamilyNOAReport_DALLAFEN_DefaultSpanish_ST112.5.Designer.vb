Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_DefaultSpanish_ST112))
        Me.Label70.Left = 0.04100001!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label70.Tag = ""
        Me.Label70.Text = resources.GetString("Label70.Text")
        Me.Label70.Top = 2.25!
        Me.Label70.Width = 7.616!
        Me.Label73.Height = 0.1666667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.042667!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label73.Tag = ""
        Me.Label73.Text = "*"
        Me.Label73.Top = 0.2920001!
        Me.Label73.Width = 0.1666665!
        Me.Label74.Height = 0.3333333!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 0.042667!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label74.Tag = ""
        Me.Label74.Text = "*"
        Me.Label74.Top = 0.458667!
        Me.Label74.Width = 0.1666665!
        Me.Label75.Height = 0.1666667!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 0.042667!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label75.Tag = ""
        Me.Label75.Text = "*"
        Me.Label75.Top = 0.7920001!
        Me.Label75.Width = 0.1666665!
        Me.Label71.Height = 0.414!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 0.214!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label71.Tag = ""
        Me.Label71.Text = resources.GetString("Label71.Text")
        Me.Label71.Top = 1.669!
        Me.Label71.Width = 7.040667!
        Me.Line2.Height = 0.5!
        Me.Line2.Left = 4.235667!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 6.258!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 4.235667!
        Me.Line2.X2 = 4.235667!
        Me.Line2.Y1 = 6.258!
        Me.Line2.Y2 = 6.758!
        Me.Line107.Height = 9.536743E-07!
        Me.Line107.Left = 0.159!
        Me.Line107.LineWeight = 0!
        Me.Line107.Name = "Line107"
        Me.Line107.Tag = ""
        Me.Line107.Top = 6.258!
        Me.Line107.Width = 7.507!
        Me.Line107.X1 = 0.159!
        Me.Line107.X2 = 7.666!
        Me.Line107.Y1 = 6.258!
        Me.Line107.Y2 = 6.258001!
        Me.Line111.Height = 9.536743E-07!
        Me.Line111.Left = 0.159!
        Me.Line111.LineWeight = 0!
        Me.Line111.Name = "Line111"
        Me.Line111.Tag = ""
        Me.Line111.Top = 6.508!
        Me.Line111.Width = 7.507!
        Me.Line111.X1 = 0.159!
        Me.Line111.X2 = 7.666!
        Me.Line111.Y1 = 6.508!
        Me.Line111.Y2 = 6.508001!
        Me.Line113.Height = 9.536743E-07!
        Me.Line113.Left = 0.159!
        Me.Line113.LineWeight = 0!
        Me.Line113.Name = "Line113"
        Me.Line113.Tag = ""
        Me.Line113.Top = 6.758!
        Me.Line113.Width = 7.507!
        Me.Line113.X1 = 0.159!
        Me.Line113.X2 = 7.666!
        Me.Line113.Y1 = 6.758!
        Me.Line113.Y2 = 6.758001!
        Me.Line114.Height = 0.0!
        Me.Line114.Left = 0.159!
        Me.Line114.LineWeight = 0!
        Me.Line114.Name = "Line114"
        Me.Line114.Tag = ""
        Me.Line114.Top = 7.008!
        Me.Line114.Width = 7.507!
        Me.Line114.X1 = 0.159!
        Me.Line114.X2 = 7.666!
        Me.Line114.Y1 = 7.008!
        Me.Line114.Y2 = 7.008!
        Me.Line11.Height = 0.25!
        Me.Line11.Left = 5.750668!
        Me.Line11.LineWeight = 0!
        Me.Line11.Name = "Line11"
        Me.Line11.Tag = ""
        Me.Line11.Top = 8.25!
        Me.Line11.Width = 0.0001659393!
        Me.Line11.X1 = 5.750834!
        Me.Line11.X2 = 5.750668!
        Me.Line11.Y1 = 8.25!
        Me.Line11.Y2 = 8.5!
        Me.Line12.Height = 0.25!
        Me.Line12.Left = 2.758666!
        Me.Line12.LineWeight = 0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 8.25!
        Me.Line12.Width = 0.0!
        Me.Line12.X1 = 2.758666!
        Me.Line12.X2 = 2.758666!
        Me.Line12.Y1 = 8.25!
        Me.Line12.Y2 = 8.5!
        Me.Line135.Height = 0.0!
        Me.Line135.Left = 0.138667!
        Me.Line135.LineWeight = 0!
        Me.Line135.Name = "Line135"
        Me.Line135.Tag = ""
        Me.Line135.Top = 8.25!
        Me.Line135.Width = 7.636333!
        Me.Line135.X1 = 0.138667!
        Me.Line135.X2 = 7.775!
        Me.Line135.Y1 = 8.25!
        Me.Line135.Y2 = 8.25!
        Me.Line133.Height = 0.0!
        Me.Line133.Left = 0.138667!
        Me.Line133.LineWeight = 0!
        Me.Line133.Name = "Line133"
        Me.Line133.Tag = ""
        Me.Line133.Top = 8.0!
        Me.Line133.Width = 7.636333!
        Me.Line133.X1 = 0.138667!
        Me.Line133.X2 = 7.775!
        Me.Line133.Y1 = 8.0!
        Me.Line133.Y2 = 8.0!
        Me.Label77.Height = 0.2050001!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 0.04099989!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label77.Tag = ""
        Me.Label77.Text = "Deseo solicitar una audiencia a causa de una acción tomada por el Departamento de" &
    " Bienestar"
        Me.Label77.Top = 3.845!
        Me.Label77.Width = 6.831!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label304, Me.Label31, Me.Label54, Me.Label7, Me.Label45, Me.Label55, Me.Label50, Me.Label48, Me.Label305, Me.Label306, Me.Label307, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label308, Me.Label309, Me.Label23, Me.Label310, Me.Label27, Me.Label29, Me.Label30, Me.Label32, Me.Label33, Me.Label311, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.Label42, Me.Label312, Me.Label313, Me.Label49, Me.Label52, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.CheckBox21, Me.CheckBox22, Me.CheckBox23, Me.Label65, Me.Label46, Me.Box11})
        Me.GroupFooter2.Height = 9.982!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Label304
        '
        Me.Label304.Height = 0.23!
        Me.Label304.HyperLink = Nothing
        Me.Label304.Left = 0.022!
        Me.Label304.Name = "Label304"
        Me.Label304.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label304.Tag = ""
        Me.Label304.Text = "SU DERECHO A UNA AUDIENCIA"
        Me.Label304.Top = 0.0!
        Me.Label304.Width = 3.396333!
        '
        'Label31
        '
        Me.Label31.Height = 0.438!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.143!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline; ddo-char-set: 1"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Programa para la Transición de la Asistencia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Pública al Trabajo                       __________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label31.Top = 7.04!
        Me.Label31.Width = 3.559001!
        '
        'Label54
        '
        Me.Label54.Height = 0.2380002!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 1.398!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-size: 10.2pt; font-style: italic; font-weight: bold; text-alig" &
    "n: left; text-decoration: none; ddo-char-set: 0"
        Me.Label54.Tag = ""
        Me.Label54.Text = "(Welfare to Work)"
        Me.Label54.Top = 7.191!
        Me.Label54.Width = 1.2!
        '
        'Label7
        '
        Me.Label7.Height = 1.751!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.039!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.Top = 0.208!
        Me.Label7.Width = 3.566001!
        '
        'Label45
        '
        Me.Label45.Height = 0.8969994!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 3.909001!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label45.Tag = ""
        Me.Label45.Text = resources.GetString("Label45.Text")
        Me.Label45.Top = 3.642001!
        Me.Label45.Width = 4.0!
        '
        'Label55
        '
        Me.Label55.Height = 1.743!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 3.889!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label55.Tag = ""
        Me.Label55.Text = resources.GetString("Label55.Text")
        Me.Label55.Top = 6.991!
        Me.Label55.Width = 4.008001!
        '
        'Label50
        '
        Me.Label50.Height = 0.4299997!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 3.903!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label50.Tag = ""
        Me.Label50.Text = "                                        Su oficina local de bienestar público le dará información cuando usted la pida."
        Me.Label50.Top = 6.328!
        Me.Label50.Width = 3.958333!
        '
        'Label48
        '
        Me.Label48.Height = 1.538!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 3.903!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label48.Tag = ""
        Me.Label48.Text = resources.GetString("Label48.Text")
        Me.Label48.Top = 4.65!
        Me.Label48.Width = 3.958333!
        '
        'Label305
        '
        Me.Label305.Height = 0.6650003!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0.033!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label305.Tag = ""
        Me.Label305.Text = resources.GetString("Label305.Text")
        Me.Label305.Top = 2.047!
        Me.Label305.Width = 3.658001!
        '
        'Label306
        '
        Me.Label306.Height = 0.4139999!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 0.156!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label306.Tag = ""
        Me.Label306.Text = "Su asistencia monetaria/Medi-Cal no cambiará mientras espera a que se lleve a cabo" &
    " la audiencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label306.Top = 2.723!
        Me.Label306.Width = 3.51!
        '
        'Label307
        '
        Me.Label307.Height = 0.507!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 0.156!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label307.Tag = ""
        Me.Label307.Text = "Es posible que sus servicios de cuidado de niños no cambien mientras espera a que " &
    "se lleve a cabo la audiencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label307.Top = 3.215!
        Me.Label307.Width = 3.521!
        '
        'Label17
        '
        Me.Label17.Height = 0.5470004!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.175!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Sus beneficios de CalFresh no cambiarán mientras espera a que se lleve a cabo la a" &
    "udiencia o hasta el final de su período de ceniticación, lo que ocurra primero." &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label17.Top = 3.872!
        Me.Label17.Width = 3.527!
        '
        'Label18
        '
        Me.Label18.Height = 0.186333!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "*"
        Me.Label18.Top = 2.723!
        Me.Label18.Width = 0.1666667!
        '
        'Label19
        '
        Me.Label19.Height = 0.172!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.0!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: n" &
    "ormal; text-align: center; ddo-char-set: 1"
        Me.Label19.Tag = ""
        Me.Label19.Text = "*"
        Me.Label19.Top = 3.215!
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
        Me.Label20.Top = 3.879!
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
        Me.Label308.Text = "Si la decisión de la audiencia indica que estamos en lo correcto, usted nos deberá" &
    " cualquier asistencia monetaria, beneficios de CalFresh o servicios de cuidado d" &
    "e niños que haya recibido de más. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label308.Top = 4.65!
        Me.Label308.Width = 3.491!
        '
        'Label309
        '
        Me.Label309.Height = 0.6380002!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0.196!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label309.Tag = ""
        Me.Label309.Text = "                                                                              Para que reduzcamos o descontinuemos sus beneficios antes de la audiencia, marque a confinuación:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label309.Top = 5.158001!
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
        Me.Label23.Top = 5.796!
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
        Me.Label310.Top = 6.021!
        Me.Label310.Width = 1.597!
        '
        'Label27
        '
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 2.597!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label27.Tag = ""
        Me.Label27.Text = "CalFresh"
        Me.Label27.Top = 6.020998!
        Me.Label27.Width = 0.789!
        '
        'Label29
        '
        Me.Label29.Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.413!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Cuidado de niños"
        Me.Label29.Top = 6.284665!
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
        Me.Label30.Top = 6.533!
        Me.Label30.Width = 3.537!
        '
        'Label32
        '
        Me.Label32.Height = 0.2090003!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.14!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "No tiene que participar en las actividades."
        Me.Label32.Top = 7.478!
        Me.Label32.Width = 3.545!
        '
        'Label33
        '
        Me.Label33.Height = 0.5503362!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 3.996!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Para recibir esos servicios de apoyo, tiene que participar en la actividad en que " &
    "el condado le pidió que participara." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label33.Top = 0.702!
        Me.Label33.Width = 3.791667!
        '
        'Label311
        '
        Me.Label311.Height = 0.6570001!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 4.015!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label311.Tag = ""
        Me.Label311.Text = resources.GetString("Label311.Text")
        Me.Label311.Top = 1.302!
        Me.Label311.Width = 3.791667!
        '
        'Label35
        '
        Me.Label35.Height = 0.3333333!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 3.829333!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label35.Tag = ""
        Me.Label35.Text = "*"
        Me.Label35.Top = 0.7016674!
        Me.Label35.Width = 0.1666667!
        '
        'Label36
        '
        Me.Label36.Height = 0.2106653!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 3.848001!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label36.Tag = ""
        Me.Label36.Text = "*"
        Me.Label36.Top = 1.334665!
        Me.Label36.Width = 0.1666667!
        '
        'Label37
        '
        Me.Label37.Height = 0.5423349!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 3.897!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline; ddo-char-set: 1"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Cal-Learn (un programa de California para la educacion de los padres adolescentes " &
    "que reciben asistencia monetaria):" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label37.Top = 2.015!
        Me.Label37.Width = 3.958!
        '
        'Label38
        '
        Me.Label38.Height = 0.4133353!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 4.046!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label38.Tag = ""
        Me.Label38.Text = "No puede participar en el Programa de Cal-Learn si le dijimos que no le podemos a" &
    "sistir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label38.Top = 2.557!
        Me.Label38.Width = 3.792!
        '
        'Label39
        '
        Me.Label39.Height = 0.3743341!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 4.047!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Solo le pagaremos los servicios de apoyode Cal-Learn si se trata de una actividad " &
    "aprobada."
        Me.Label39.Top = 2.963!
        Me.Label39.Width = 3.792!
        '
        'Label40
        '
        Me.Label40.Height = 0.2799996!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 3.88!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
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
        Me.Label41.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label41.Tag = ""
        Me.Label41.Text = "*"
        Me.Label41.Top = 2.963!
        Me.Label41.Width = 0.1666667!
        '
        'Label42
        '
        Me.Label42.Height = 0.255336!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 3.895001!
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
        Me.Label312.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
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
        Me.Label313.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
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
        Me.Label49.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label49.Tag = ""
        Me.Label49.Text = "Planificación familiar: "
        Me.Label49.Top = 6.333!
        Me.Label49.Width = 1.916999!
        '
        'Label52
        '
        Me.Label52.Height = 0.8579993!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 3.941!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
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
        Me.Label58.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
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
        Me.Label59.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label59.Tag = ""
        Me.Label59.Text = "Es posible que reciba pages en relacion al cuidado de niños para trabajar y partic" &
    "ipar en actividades aprobadas por el condado antes de esta notificación." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label59.Top = 7.812001!
        Me.Label59.Width = 3.548!
        '
        'Label60
        '
        Me.Label60.Height = 0.3279999!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.128!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label60.Tag = ""
        Me.Label60.Text = "Si le dijimos que Ios pagos para sus otros servicios " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label60.Top = 8.954001!
        Me.Label60.Width = 3.537!
        '
        'Label61
        '
        Me.Label61.Height = 0.5120001!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 3.866001!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label61.Tag = ""
        Me.Label61.Text = "de apoyo, se le pagarán de acuerdo a la cantidad y la manera que le indicamos en e" &
    "sta notificación."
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
        Me.Label65.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline; ddo-char-set: 1"
        Me.Label65.Tag = ""
        Me.Label65.Text = "antes"
        Me.Label65.Top = 2.047!
        Me.Label65.Width = 0.4170001!
        '
        'Label46
        '
        Me.Label46.Height = 0.5329999!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.136!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label46.Tag = ""
        Me.Label46.Text = "Si le dijimos que los pagos para otros servicios de apoyo se iban a descontinuar, " &
    "no recibirá más pagos, aunque participe en la actividad."
        Me.Label46.Top = 8.421002!
        Me.Label46.Width = 3.548!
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
        Me.Box11.Top = 0.0!
        Me.Box11.Width = 3.648!
        '
        'Page_3Header
        '
        Me.Page_3Header.Height = 0.0!
        Me.Page_3Header.Name = "Page_3Header"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label13, Me.Label24, Me.Line13, Me.Label5, Me.Label9, Me.Label10, Me.Line14, Me.Label11, Me.Line16, Me.Line18})
        Me.GroupFooter3.Height = 10.14!
        Me.GroupFooter3.KeepTogether = True
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'Label13
        '
        Me.Label13.Height = 2.176001!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.07600001!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Arial; font-weight: normal; text-align: left; ddo-char-" &
    "set: 1"
        Me.Label13.Tag = ""
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.Top = 3.046!
        Me.Label13.Width = 7.691!
        '
        'Label24
        '
        Me.Label24.Height = 1.293!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.058!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = resources.GetString("Label24.Text")
        Me.Label24.Top = 5.431001!
        Me.Label24.Width = 7.662!
        '
        'Line13
        '
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 0.001!
        Me.Line13.LineWeight = 2.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 2.302!
        Me.Line13.Width = 7.749333!
        Me.Line13.X1 = 0.001!
        Me.Line13.X2 = 7.750333!
        Me.Line13.Y1 = 2.302!
        Me.Line13.Y2 = 2.302!
        '
        'Label5
        '
        Me.Label5.Height = 0.387!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.059!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Arial; font-size: 16.2pt; font-weight: bold; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label5.Tag = ""
        Me.Label5.Text = "RECUERDE"
        Me.Label5.Top = 2.499!
        Me.Label5.Width = 3.958333!
        '
        'Label9
        '
        Me.Label9.Height = 1.114!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.04200006!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Arial; font-weight: bold; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.Top = 1.009!
        Me.Label9.Width = 7.75!
        '
        'Label10
        '
        Me.Label10.Height = 0.337!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Arial; font-size: 16.2pt; font-weight: bold; text-align" &
    ": left; ddo-char-set: 0"
        Me.Label10.Tag = ""
        Me.Label10.Text = "AVISO"
        Me.Label10.Top = 0.605!
        Me.Label10.Width = 3.958333!
        '
        'Line14
        '
        Me.Line14.Height = 0.0!
        Me.Line14.Left = 0.059!
        Me.Line14.LineWeight = 4.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 5.280001!
        Me.Line14.Width = 7.708!
        Me.Line14.X1 = 0.059!
        Me.Line14.X2 = 7.767!
        Me.Line14.Y1 = 5.280001!
        Me.Line14.Y2 = 5.280001!
        '
        'Label11
        '
        Me.Label11.Height = 0.235!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.042!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Arial; font-size: 9pt; font-weight: normal; text-align:" &
    " left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "State of California – Health and Human Services Agency                                                                      California Department of Social Services"
        Me.Label11.Top = 0.0!
        Me.Label11.Width = 7.903!
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0.0!
        Me.Line16.LineWeight = 0.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.2350001!
        Me.Line16.Width = 7.917001!
        Me.Line16.X1 = 0.0!
        Me.Line16.X2 = 7.917001!
        Me.Line16.Y1 = 0.2350001!
        Me.Line16.Y2 = 0.2350001!
        '
        'Line18
        '
        Me.Line18.Height = 0.0!
        Me.Line18.Left = 0.0!
        Me.Line18.LineWeight = 0.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 0.27!
        Me.Line18.Width = 7.917001!
        Me.Line18.X1 = 0.0!
        Me.Line18.X2 = 7.917001!
        Me.Line18.Y1 = 0.27!
        Me.Line18.Y2 = 0.27!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "SpecialistPhone"
        Me.TextBox5.Height = 0.1767497!
        Me.TextBox5.Left = 5.043!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "SpecialistPhone"
        Me.TextBox5.Top = 1.219!
        Me.TextBox5.Width = 2.583333!
        '
        'FamilyNOAReport_DALLAFEN_DefaultSpanish_ST112
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.986001!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Page_3Header)
        Me.Sections.Add(Me.Header1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: n" &
            "ormal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Blac" &
            "k; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))

    End Sub

End Class
