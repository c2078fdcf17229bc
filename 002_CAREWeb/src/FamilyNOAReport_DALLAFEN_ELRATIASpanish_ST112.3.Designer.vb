Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST112))
        '
        'Label107
        '
        Me.Label107.Top = 6.958333!
        Me.Label107.Width = 3.583333!
        '
        'Label108
        '
        Me.Label108.Height = 0.2916667!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 0.046875!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label108.Tag = ""
        Me.Label108.Text = "*"
        Me.Label108.Top = 6.666667!
        Me.Label108.Width = 0.1666667!
        '
        'Label111
        '
        Me.Label111.Height = 0.2916667!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 0.046875!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label111.Tag = ""
        Me.Label111.Text = "*"
        Me.Label111.Top = 6.958333!
        Me.Label111.Width = 0.1666667!
        '
        'Label112
        '
        Me.Label112.Height = 0.1666667!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 0.046875!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label112.Tag = ""
        Me.Label112.Text = "OTRA INFORMACION"
        Me.Label112.Top = 7.375!
        Me.Label112.Width = 4.166667!
        '
        'Label113
        '
        Me.Label113.Height = 0.1666667!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 0.046875!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label113.Tag = ""
        Me.Label113.Text = "Miembros de planes de cuidado médico administrado de Medi-Cal:"
        Me.Label113.Top = 7.583333!
        Me.Label113.Width = 3.208333!
        '
        'Label114
        '
        Me.Label114.Height = 0.125!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 0.046875!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label114.Tag = ""
        Me.Label114.Text = "Mantenimiento de niños y/o en relación al cuidado de la salud:"
        Me.Label114.Top = 8.083333!
        Me.Label114.Width = 3.041667!
        '
        'Label115
        '
        Me.Label115.Height = 0.125!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 0.046875!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label115.Tag = ""
        Me.Label115.Text = "Planificación familiar:"
        Me.Label115.Top = 8.833333!
        Me.Label115.Width = 1.083333!
        '
        'Label116
        '
        Me.Label116.Height = 0.125!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 0.046875!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label116.Tag = ""
        Me.Label116.Text = "Expediente de audiencia:"
        Me.Label116.Top = 9.083333!
        Me.Label116.Width = 1.25!
        '
        'Label117
        '
        Me.Label117.Height = 0.2916667!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 0.046875!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label117.Tag = ""
        Me.Label117.Text = "Es posible que reciba pagos en relación al cuidado de niños para trabajar y parti" &
    "cipar en actividades aprobadas por el condado antes de esta notificación."
        Me.Label117.Top = 4.625!
        Me.Label117.Width = 4.0!
        '
        'Label118
        '
        Me.Label118.Height = 0.2916667!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 0.046875!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label118.Tag = ""
        Me.Label118.Text = "Si le dijimos que los pagos para sus otros servicios de apoyo pararían, no recibir" &
    "á más pagos, aunque participe en la actividad."
        Me.Label118.Top = 4.916667!
        Me.Label118.Width = 4.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.2916667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 0.046875!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "Si le dijimos que pagaríamos sus otros servicios de apoyo, se le pagarán de acuerd" &
    "o a la cantidad y de la manera que le indicamos en esta notificación."
        Me.Label119.Top = 5.208333!
        Me.Label119.Width = 4.0!
        '
        'Label129
        '
        Me.Label129.Height = 0.25!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 4.296875!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label129.Tag = ""
        Me.Label129.Text = "PARA SOLICITAR UNA AUDIENCIA:"
        Me.Label129.Top = 0.04166668!
        Me.Label129.Width = 3.729002!
        '
        'Label130
        '
        Me.Label130.Height = 0.1666667!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 4.463542!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label130.Tag = ""
        Me.Label130.Text = "Complete esta página."
        Me.Label130.Top = 0.3333333!
        Me.Label130.Width = 3.583333!
        '
        'Label133
        '
        Me.Label133.Height = 0.2916667!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 4.463542!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label133.Tag = ""
        Me.Label133.Text = "Haga una copia de ambos lados de esta hoja para sus expedientes.  Si la pide, su " &
    "trabajador le dará una copia de esta hoja."
        Me.Label133.Top = 0.5!
        Me.Label133.Width = 3.583333!
        '
        'Label134
        '
        Me.Label134.Height = 0.1666667!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 4.463542!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label134.Tag = ""
        Me.Label134.Text = "Envíe o lleve esta hoja a:"
        Me.Label134.Top = 0.7916667!
        Me.Label134.Width = 3.583333!
        '
        'Label135
        '
        Me.Label135.Height = 0.5833333!
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 4.463542!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label135.Tag = ""
        Me.Label135.Text = "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Llame gratuitamente al: 1-800-952-5" &
    "253. Las personas sordas/con problemas del habla que usan TDD* pueden llamar al 1" &
    "-800-952-8349."
        Me.Label135.Top = 1.541667!
        Me.Label135.Width = 3.583333!
        '
        'Label136
        '
        Me.Label136.Height = 0.8333333!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 4.296875!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label136.Tag = ""
        Me.Label136.Text = resources.GetString("Label136.Text")
        Me.Label136.Top = 2.125!
        Me.Label136.Width = 3.75!
        '
        'Label142
        '
        Me.Label142.Height = 0.2916667!
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = 4.296875!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label142.Tag = ""
        Me.Label142.Text = "Si no quiere ir a la audiencia solo, puede llevar a un amigo o a otra persona con" &
    " usted."
        Me.Label142.Top = 3.541667!
        Me.Label142.Width = 3.75!
        '
        'Label143
        '
        Me.Label143.Height = 0.1666667!
        Me.Label143.HyperLink = Nothing
        Me.Label143.Left = 4.296875!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label143.Tag = ""
        Me.Label143.Text = "*"
        Me.Label143.Top = 0.3333333!
        Me.Label143.Width = 0.1666667!
        '
        'Label144
        '
        Me.Label144.Height = 0.2916667!
        Me.Label144.HyperLink = Nothing
        Me.Label144.Left = 4.296875!
        Me.Label144.Name = "Label144"
        Me.Label144.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label144.Tag = ""
        Me.Label144.Text = "*"
        Me.Label144.Top = 0.5!
        Me.Label144.Width = 0.1666667!
        '
        'Label145
        '
        Me.Label145.Height = 0.1666667!
        Me.Label145.HyperLink = Nothing
        Me.Label145.Left = 4.296875!
        Me.Label145.Name = "Label145"
        Me.Label145.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label145.Tag = ""
        Me.Label145.Text = "*"
        Me.Label145.Top = 0.7916667!
        Me.Label145.Width = 0.1666667!
        '
        'Label146
        '
        Me.Label146.Height = 0.4166667!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 4.296875!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label146.Tag = ""
        Me.Label146.Text = "*"
        Me.Label146.Top = 1.708333!
        Me.Label146.Width = 0.1666667!
        '
        'Label147
        '
        Me.Label147.Height = 0.1666667!
        Me.Label147.HyperLink = Nothing
        Me.Label147.Left = 4.296875!
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label147.Tag = ""
        Me.Label147.Text = "PETICION PARA UNA AUDIENCIA"
        Me.Label147.Top = 3.875!
        Me.Label147.Width = 3.75!
        '
        'Label148
        '
        Me.Label148.Height = 0.2916667!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 4.296875!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label148.Tag = ""
        Me.Label148.Text = "Deseo solicitar una audiencia a causa de una acción tomada por el Departamento de " &
    "Bienestar Público del Condado de"
        Me.Label148.Top = 4.083333!
        Me.Label148.Width = 3.25!
        '
        'Label149
        '
        Me.Label149.Height = 0.1666667!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 7.005208!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label149.Tag = ""
        Me.Label149.Text = "acerca de mi(s):"
        Me.Label149.Top = 4.375!
        Me.Label149.Width = 1.041667!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 4.296875!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 4.541667!
        Me.Line1.Width = 2.625!
        Me.Line1.X1 = 4.296875!
        Me.Line1.X2 = 6.921875!
        Me.Line1.Y1 = 4.541667!
        Me.Line1.Y2 = 4.541667!
        '
        'Label150
        '
        Me.Label150.Height = 0.1666667!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 4.463542!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label150.Tag = ""
        Me.Label150.Text = "Asistencia monetaria"
        Me.Label150.Top = 4.583333!
        Me.Label150.Width = 1.25!
        '
        'Label151
        '
        Me.Label151.Height = 0.1666667!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 5.963542!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label151.Tag = ""
        Me.Label151.Text = "Estamp. para comida"
        Me.Label151.Top = 4.583333!
        Me.Label151.Width = 1.291667!
        '
        'Label152
        '
        Me.Label152.Height = 0.1666667!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 7.505208!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label152.Tag = ""
        Me.Label152.Text = "Medi-Cal"
        Me.Label152.Top = 4.583333!
        Me.Label152.Width = 0.541667!
        '
        'Label153
        '
        Me.Label153.Height = 0.1666667!
        Me.Label153.HyperLink = Nothing
        Me.Label153.Left = 4.463542!
        Me.Label153.Name = "Label153"
        Me.Label153.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label153.Tag = ""
        Me.Label153.Text = "Otro (anote)"
        Me.Label153.Top = 4.791667!
        Me.Label153.Width = 0.7083333!
        '
        'Line2
        '
        Me.Line2.Height = 0.0003318787!
        Me.Line2.Left = 5.213542!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 4.958001!
        Me.Line2.Width = 2.833333!
        Me.Line2.X1 = 5.213542!
        Me.Line2.X2 = 8.046875!
        Me.Line2.Y1 = 4.958333!
        Me.Line2.Y2 = 4.958001!
        '
        'Label154
        '
        Me.Label154.Height = 0.1666667!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 4.296875!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label154.Tag = ""
        Me.Label154.Text = "La rázon es la siguiente:"
        Me.Label154.Top = 5.0!
        Me.Label154.Width = 1.5!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 5.838542!
        Me.Line4.LineWeight = 0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 5.166667!
        Me.Line4.Width = 2.208333!
        Me.Line4.X1 = 5.838542!
        Me.Line4.X2 = 8.046875!
        Me.Line4.Y1 = 5.166667!
        Me.Line4.Y2 = 5.166667!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 4.296875!
        Me.Line6.LineWeight = 0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 5.375!
        Me.Line6.Width = 3.75!
        Me.Line6.X1 = 4.296875!
        Me.Line6.X2 = 8.046875!
        Me.Line6.Y1 = 5.375!
        Me.Line6.Y2 = 5.375!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 4.296875!
        Me.Line8.LineWeight = 0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 5.583333!
        Me.Line8.Width = 3.75!
        Me.Line8.X1 = 4.296875!
        Me.Line8.X2 = 8.046875!
        Me.Line8.Y1 = 5.583333!
        Me.Line8.Y2 = 5.583333!
        '
        'Line10
        '
        Me.Line10.Height = 0!
        Me.Line10.Left = 4.296875!
        Me.Line10.LineWeight = 0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 5.791667!
        Me.Line10.Width = 3.75!
        Me.Line10.X1 = 4.296875!
        Me.Line10.X2 = 8.046875!
        Me.Line10.Y1 = 5.791667!
        Me.Line10.Y2 = 5.791667!
        '
        'Line12
        '
        Me.Line12.Height = 0!
        Me.Line12.Left = 4.296875!
        Me.Line12.LineWeight = 0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 6.0!
        Me.Line12.Width = 3.75!
        Me.Line12.X1 = 4.296875!
        Me.Line12.X2 = 8.046875!
        Me.Line12.Y1 = 6.0!
        Me.Line12.Y2 = 6.0!
        '
        'Label155
        '
        Me.Label155.Height = 0.1666667!
        Me.Label155.HyperLink = Nothing
        Me.Label155.Left = 4.463542!
        Me.Label155.Name = "Label155"
        Me.Label155.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label155.Tag = ""
        Me.Label155.Text = "Si necesita más espacio, marque aquí y adjunte otra hoja."
        Me.Label155.Top = 6.041667!
        Me.Label155.Width = 3.583333!
        '
        'Label156
        '
        Me.Label156.Height = 0.4583333!
        Me.Label156.HyperLink = Nothing
        Me.Label156.Left = 4.463542!
        Me.Label156.Name = "Label156"
        Me.Label156.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label156.Tag = ""
        Me.Label156.Text = "Necesito que el estado me proporcione un intérprete gratuitamente. (Un familiar o " &
    "un amigo no puede actuar como intérprete de usted en la audiencia.)"
        Me.Label156.Top = 6.208333!
        Me.Label156.Width = 3.583333!
        '
        'Label157
        '
        Me.Label157.Height = 0.1666667!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 4.463542!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label157.Tag = ""
        Me.Label157.Text = "Mi idioma o dialecto es el:"
        Me.Label157.Top = 6.666667!
        Me.Label157.Width = 1.333333!
        '
        'Line14
        '
        Me.Line14.Height = 0!
        Me.Line14.Left = 5.838542!
        Me.Line14.LineWeight = 0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 6.833333!
        Me.Line14.Width = 2.208333!
        Me.Line14.X1 = 5.838542!
        Me.Line14.X2 = 8.046875!
        Me.Line14.Y1 = 6.833333!
        Me.Line14.Y2 = 6.833333!
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 4.296875!
        Me.Line16.LineWeight = 0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 6.875!
        Me.Line16.Width = 3.75!
        Me.Line16.X1 = 4.296875!
        Me.Line16.X2 = 8.046875!
        Me.Line16.Y1 = 6.875!
        Me.Line16.Y2 = 6.875!
        '
        'Label158
        '
        Me.Label158.Height = 0.125!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 4.338542!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label158.Tag = ""
        Me.Label158.Text = "FECHA DE NACIMIENTO"
        Me.Label158.Top = 7.125!
        Me.Label158.Width = 2.416667!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 4.296875!
        Me.Line18.LineWeight = 0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 7.125!
        Me.Line18.Width = 3.75!
        Me.Line18.X1 = 4.296875!
        Me.Line18.X2 = 8.046875!
        Me.Line18.Y1 = 7.125!
        Me.Line18.Y2 = 7.125!
        '
        'Line19
        '
        Me.Line19.Height = 0.25!
        Me.Line19.Left = 6.921875!
        Me.Line19.LineWeight = 0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 7.125!
        Me.Line19.Width = 0!
        Me.Line19.X1 = 6.921875!
        Me.Line19.X2 = 6.921875!
        Me.Line19.Y1 = 7.125!
        Me.Line19.Y2 = 7.375!
        '
        'Line20
        '
        Me.Line20.Height = 0!
        Me.Line20.Left = 4.296875!
        Me.Line20.LineWeight = 0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 7.375!
        Me.Line20.Width = 3.75!
        Me.Line20.X1 = 4.296875!
        Me.Line20.X2 = 8.046875!
        Me.Line20.Y1 = 7.375!
        Me.Line20.Y2 = 7.375!
        '
        'Line21
        '
        Me.Line21.Height = 0!
        Me.Line21.Left = 4.296875!
        Me.Line21.LineWeight = 0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 7.625!
        Me.Line21.Width = 3.75!
        Me.Line21.X1 = 4.296875!
        Me.Line21.X2 = 8.046875!
        Me.Line21.Y1 = 7.625!
        Me.Line21.Y2 = 7.625!
        '
        'Line22
        '
        Me.Line22.Height = 0!
        Me.Line22.Left = 4.296875!
        Me.Line22.LineWeight = 0!
        Me.Line22.Name = "Line22"
        Me.Line22.Tag = ""
        Me.Line22.Top = 7.875!
        Me.Line22.Width = 3.75!
        Me.Line22.X1 = 4.296875!
        Me.Line22.X2 = 8.046875!
        Me.Line22.Y1 = 7.875!
        Me.Line22.Y2 = 7.875!
        '
        'Line23
        '
        Me.Line23.Height = 0!
        Me.Line23.Left = 4.296875!
        Me.Line23.LineWeight = 0!
        Me.Line23.Name = "Line23"
        Me.Line23.Tag = ""
        Me.Line23.Top = 8.125!
        Me.Line23.Width = 3.75!
        Me.Line23.X1 = 4.296875!
        Me.Line23.X2 = 8.046875!
        Me.Line23.Y1 = 8.125!
        Me.Line23.Y2 = 8.125!
        '
        'Line24
        '
        Me.Line24.Height = 0!
        Me.Line24.Left = 4.296875!
        Me.Line24.LineWeight = 0!
        Me.Line24.Name = "Line24"
        Me.Line24.Tag = ""
        Me.Line24.Top = 8.375!
        Me.Line24.Width = 3.75!
        Me.Line24.X1 = 4.296875!
        Me.Line24.X2 = 8.046875!
        Me.Line24.Y1 = 8.375!
        Me.Line24.Y2 = 8.375!
        '
        'Line25
        '
        Me.Line25.Height = 0.25!
        Me.Line25.Left = 6.921875!
        Me.Line25.LineWeight = 0!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 8.125!
        Me.Line25.Width = 0!
        Me.Line25.X1 = 6.921875!
        Me.Line25.X2 = 6.921875!
        Me.Line25.Y1 = 8.125!
        Me.Line25.Y2 = 8.375!
        '
        'Line26
        '
        Me.Line26.Height = 0.25!
        Me.Line26.Left = 6.921875!
        Me.Line26.LineWeight = 0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 7.875!
        Me.Line26.Width = 0!
        Me.Line26.X1 = 6.921875!
        Me.Line26.X2 = 6.921875!
        Me.Line26.Y1 = 7.875!
        Me.Line26.Y2 = 8.125!
        '
        'Label159
        '
        Me.Label159.Height = 0.125!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 6.963542!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label159.Tag = ""
        Me.Label159.Text = "NUMERO DE TELEFONO"
        Me.Label159.Top = 7.125!
        Me.Label159.Width = 1.083333!
        '
        'Label160
        '
        Me.Label160.Height = 0.125!
        Me.Label160.HyperLink = Nothing
        Me.Label160.Left = 4.338542!
        Me.Label160.Name = "Label160"
        Me.Label160.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label160.Tag = ""
        Me.Label160.Text = "DIRECCION: CALLE"
        Me.Label160.Top = 7.375!
        Me.Label160.Width = 1.0!
        '
        'Label161
        '
        Me.Label161.Height = 0.125!
        Me.Label161.HyperLink = Nothing
        Me.Label161.Left = 4.338542!
        Me.Label161.Name = "Label161"
        Me.Label161.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label161.Tag = ""
        Me.Label161.Text = "CIUDAD"
        Me.Label161.Top = 7.625!
        Me.Label161.Width = 1.0!
        '
        'Label162
        '
        Me.Label162.Height = 0.125!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 6.912875!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label162.Tag = ""
        Me.Label162.Text = "ESTADO"
        Me.Label162.Top = 7.624666!
        Me.Label162.Width = 0.4166667!
        '
        'Label163
        '
        Me.Label163.Height = 0.125!
        Me.Label163.HyperLink = Nothing
        Me.Label163.Left = 7.371208!
        Me.Label163.Name = "Label163"
        Me.Label163.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label163.Tag = ""
        Me.Label163.Text = "CODIGO POSTAL"
        Me.Label163.Top = 7.624666!
        Me.Label163.Width = 0.6756669!
        '
        'Label164
        '
        Me.Label164.Height = 0.125!
        Me.Label164.HyperLink = Nothing
        Me.Label164.Left = 4.338542!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label164.Tag = ""
        Me.Label164.Text = "FIRMA"
        Me.Label164.Top = 7.875!
        Me.Label164.Width = 1.0!
        '
        'Label165
        '
        Me.Label165.Height = 0.125!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 4.338542!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label165.Tag = ""
        Me.Label165.Text = "NOMBRE DE LA PERSONA QUE COMPLETA ESTE FORMULARIO"
        Me.Label165.Top = 8.125!
        Me.Label165.Width = 2.541667!
        '
        'Label166
        '
        Me.Label166.Height = 0.125!
        Me.Label166.HyperLink = Nothing
        Me.Label166.Left = 6.963542!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label166.Tag = ""
        Me.Label166.Text = "FECHA"
        Me.Label166.Top = 7.875!
        Me.Label166.Width = 1.0!
        '
        'Label167
        '
        Me.Label167.Height = 0.125!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 6.963542!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label167.Tag = ""
        Me.Label167.Text = "NUMERO DE TELEFONO"
        Me.Label167.Top = 8.125!
        Me.Label167.Width = 1.083333!
        '
        'Label168
        '
        Me.Label168.Height = 0.625!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 4.463542!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label168.Tag = ""
        Me.Label168.Text = resources.GetString("Label168.Text")
        Me.Label168.Top = 8.416667!
        Me.Label168.Width = 3.583333!
        '
        'Label169
        '
        Me.Label169.Height = 0.125!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 4.338542!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label169.Tag = ""
        Me.Label169.Text = "NOMBRE"
        Me.Label169.Top = 9.083333!
        Me.Label169.Width = 1.0!
        '
        'Line27
        '
        Me.Line27.Height = 0!
        Me.Line27.Left = 4.296875!
        Me.Line27.LineWeight = 0!
        Me.Line27.Name = "Line27"
        Me.Line27.Tag = ""
        Me.Line27.Top = 9.083333!
        Me.Line27.Width = 3.75!
        Me.Line27.X1 = 4.296875!
        Me.Line27.X2 = 8.046875!
        Me.Line27.Y1 = 9.083333!
        Me.Line27.Y2 = 9.083333!
        '
        'Line28
        '
        Me.Line28.Height = 0.25!
        Me.Line28.Left = 6.921875!
        Me.Line28.LineWeight = 0!
        Me.Line28.Name = "Line28"
        Me.Line28.Tag = ""
        Me.Line28.Top = 9.083333!
        Me.Line28.Width = 0!
        Me.Line28.X1 = 6.921875!
        Me.Line28.X2 = 6.921875!
        Me.Line28.Y1 = 9.083333!
        Me.Line28.Y2 = 9.333333!
        '
        'Line29
        '
        Me.Line29.Height = 0!
        Me.Line29.Left = 4.296875!
        Me.Line29.LineWeight = 0!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 9.333333!
        Me.Line29.Width = 3.75!
        Me.Line29.X1 = 4.296875!
        Me.Line29.X2 = 8.046875!
        Me.Line29.Y1 = 9.333333!
        Me.Line29.Y2 = 9.333333!
        '
        'Line30
        '
        Me.Line30.Height = 0!
        Me.Line30.Left = 4.296875!
        Me.Line30.LineWeight = 0!
        Me.Line30.Name = "Line30"
        Me.Line30.Tag = ""
        Me.Line30.Top = 9.583333!
        Me.Line30.Width = 3.75!
        Me.Line30.X1 = 4.296875!
        Me.Line30.X2 = 8.046875!
        Me.Line30.Y1 = 9.583333!
        Me.Line30.Y2 = 9.583333!
        '
        'Label170
        '
        Me.Label170.Height = 0.125!
        Me.Label170.HyperLink = Nothing
        Me.Label170.Left = 6.963542!
        Me.Label170.Name = "Label170"
        Me.Label170.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label170.Tag = ""
        Me.Label170.Text = "NUMERO DE TELEFONO"
        Me.Label170.Top = 9.083333!
        Me.Label170.Width = 1.083333!
        '
        'Label171
        '
        Me.Label171.Height = 0.125!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 4.338542!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label171.Tag = ""
        Me.Label171.Text = "DIRECCION: CALLE"
        Me.Label171.Top = 9.333333!
        Me.Label171.Width = 1.0!
        '
        'Label172
        '
        Me.Label172.Height = 0.125!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 4.338542!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label172.Tag = ""
        Me.Label172.Text = "CIUDAD"
        Me.Label172.Top = 9.583333!
        Me.Label172.Width = 1.0!
        '
        'Label173
        '
        Me.Label173.Height = 0.125!
        Me.Label173.HyperLink = Nothing
        Me.Label173.Left = 6.912875!
        Me.Label173.Name = "Label173"
        Me.Label173.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label173.Tag = ""
        Me.Label173.Text = "ESTADO"
        Me.Label173.Top = 9.582999!
        Me.Label173.Width = 0.4166667!
        '
        'Label174
        '
        Me.Label174.Height = 0.125!
        Me.Label174.HyperLink = Nothing
        Me.Label174.Left = 7.371208!
        Me.Label174.Name = "Label174"
        Me.Label174.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: left"
        Me.Label174.Tag = ""
        Me.Label174.Text = "CODIGO POSTAL"
        Me.Label174.Top = 9.582999!
        Me.Label174.Width = 0.6250003!
        '
        'Line31
        '
        Me.Line31.Height = 0!
        Me.Line31.Left = 4.296875!
        Me.Line31.LineWeight = 0!
        Me.Line31.Name = "Line31"
        Me.Line31.Tag = ""
        Me.Line31.Top = 9.833333!
        Me.Line31.Width = 3.75!
        Me.Line31.X1 = 4.296875!
        Me.Line31.X2 = 8.046875!
        Me.Line31.Y1 = 9.833333!
        Me.Line31.Y2 = 9.833333!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "HearingAddress1"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 4.546875!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "HearingAddress1"
        Me.TextBox1.Top = 1.0!
        Me.TextBox1.Width = 3.5!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "HearingAddress2"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 4.546875!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "HearingAddress2"
        Me.TextBox2.Top = 1.166667!
        Me.TextBox2.Width = 3.5!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "HearingCityStateZipCode"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 4.546875!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        Me.TextBox3.Top = 1.333333!
        Me.TextBox3.Width = 3.5!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "LocalLegalAidAddress1"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 4.546875!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "LocalLegalAidAddress1"
        Me.TextBox4.Top = 3.0!
        Me.TextBox4.Width = 3.5!
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.DataField = "LocalLegalAidAddress2"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 4.546875!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "LocalLegalAidAddress2"
        Me.TextBox5.Top = 3.166667!
        Me.TextBox5.Width = 3.5!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "LocalLegalAidCityStateZipCode"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 4.546875!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "=FixCityStateZip([LocalLegalAidCity],[LocalLegalAidState],[LocalLegalAidZipCode])" &
    ""
        Me.TextBox6.Top = 3.333333!
        Me.TextBox6.Width = 3.5!
        '
        'Label175
        '
        Me.Label175.Height = 0.125!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 0.046875!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        Me.Label175.Tag = ""
        Me.Label175.Text = "NA BACK 9"
        Me.Label175.Top = 10.04167!
        Me.Label175.Width = 0.5!
        '
        'Label176
        '
        Me.Label176.Height = 0.125!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 0.546875!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"

    End Sub

End Class
