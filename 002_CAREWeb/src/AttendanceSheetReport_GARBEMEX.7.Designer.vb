Partial Public Class AttendanceSheetReport_GARBEMEX
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_GARBEMEX))
        '
        'Label97
        '
        Me.Label97.Height = 0.187!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 4.036!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "color: Black; font-family: Arial Narrow; font-size: 9.75pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 0"
        Me.Label97.Tag = "DetailType=2"
        Me.Label97.Text = "**Tarifa por Unidad"
        Me.Label97.Top = 0.807!
        Me.Label97.Width = 1.932!
        '
        'Label98
        '
        Me.Label98.Height = 0.154!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 6.036!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "color: Red; font-family: Arial Narrow; font-size: 9.75pt; font-style: normal; fon" &
    "t-weight: normal; text-align: center; ddo-char-set: 0"
        Me.Label98.Tag = "DetailType=2"
        Me.Label98.Text = "(Ej: $600.00)"
        Me.Label98.Top = 0.9939998!
        Me.Label98.Width = 1.932!
        '
        'Label99
        '
        Me.Label99.Height = 0.187!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 6.036!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label99.Tag = "DetailType=2"
        Me.Label99.Text = ""
        Me.Label99.Top = 0.807!
        Me.Label99.Width = 1.932!
        '
        'Label100
        '
        Me.Label100.Height = 0.187!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 2.026!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "color: Black; font-family: Arial Narrow; font-size: 9.75pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 0"
        Me.Label100.Tag = "DetailType=2"
        Me.Label100.Text = "*Tipo de Unidad"
        Me.Label100.Top = 0.807!
        Me.Label100.Width = 1.932!
        '
        'Label102
        '
        Me.Label102.Height = 0.2090001!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 0.13!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "color: Red; font-size: 10pt; font-style: normal; font-weight: bold; text-align: l" &
    "eft; ddo-char-set: 1"
        Me.Label102.Tag = "DetailType=2"
        Me.Label102.Text = "*Type of Unit: Hour, day, week, month etc./Tipo de Unidad: hora, dia, semana, mes" &
    " etc." & Global.Microsoft.VisualBasic.ChrW(9)
        Me.Label102.Top = 2.504!
        Me.Label102.Width = 6.933001!
        '
        'Label104
        '
        Me.Label104.Height = 0.217!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 0.1299999!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "color: Red; font-size: 10pt; font-style: normal; font-weight: bold; text-align: l" &
    "eft; ddo-char-set: 1"
        Me.Label104.Tag = "DetailType=2"
        Me.Label104.Text = "**Rate per Unit: Dollar and cents amount/Tarifa por Unidad: cantidad de dolares y " &
    "centavos"
        Me.Label104.Top = 2.713!
        Me.Label104.Width = 6.933001!
        '
        'Label105
        '
        Me.Label105.Height = 0.237!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 0.052!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center; text-decora" &
    "tion: underline; ddo-char-set: 1"
        Me.Label105.Tag = ""
        Me.Label105.Text = " Instrucciones de factura para el Certificado/Registro de Asistencia"
        Me.Label105.Top = 2.982!
        Me.Label105.Width = 7.906!
        '
        'Label107
        '
        Me.Label107.Height = 0.2070002!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 1.7!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "color: Black; font-size: 9.75pt; font-weight: bold; text-align: left; text-decora" &
    "tion: none; ddo-char-set: 0"
        Me.Label107.Tag = "DetailType=2"
        Me.Label107.Text = "factura detalladamente y anotar el total "
        Me.Label107.Top = 3.533!
        Me.Label107.Width = 2.79!
        '
        'Label108
        '
        Me.Label108.Height = 0.1970002!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 4.064!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; text-deco" &
    "ration: none; ddo-char-set: 0"
        Me.Label108.Tag = "DetailType=2"
        Me.Label108.Text = "tarifa "
        Me.Label108.Top = 4.0!
        Me.Label108.Width = 0.34!
        '
        'Label110
        '
        Me.Label110.Height = 0.1970002!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 4.5!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "color: Black; font-size: 9.75pt; font-weight: bold; text-align: left; text-decora" &
    "tion: none; ddo-char-set: 0"
        Me.Label110.Tag = "DetailType=2"
        Me.Label110.Text = "tiempo actual " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label110.Top = 4.5!
        Me.Label110.Width = 1.009!
        '
        'Label113
        '
        Me.Label113.Height = 0.2160001!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 0.093!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left; text-decorati" &
    "on: none; ddo-char-set: 1"
        Me.Label113.Tag = ""
        Me.Label113.Text = "Los registros de asistencia se pagarán de acuerdo a las siguientes fechas:"
        Me.Label113.Top = 6.231!
        Me.Label113.Width = 7.885!
        '
        'Label115
        '
        Me.Label115.Height = 1.043!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 0.08300001!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label115.Tag = "DetailType=2"
        Me.Label115.Text = resources.GetString("Label115.Text")
        Me.Label115.Top = 6.541!
        Me.Label115.Width = 7.885!
        '
        'Label117
        '
        Me.Label117.Height = 0.1759993!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 3.01!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "color: Black; font-size: 9.75pt; font-weight: bold; text-align: left; text-decora" &
    "tion: none; ddo-char-set: 0"
        Me.Label117.Tag = "DetailType=2"
        Me.Label117.Text = "60 días "
        Me.Label117.Top = 7.34!
        Me.Label117.Width = 0.5439999!
        '
        'Label118
        '
        Me.Label118.Height = 0.2160001!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 0.0!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; text-decora" &
    "tion: none; ddo-char-set: 1"
        Me.Label118.Tag = ""
        Me.Label118.Text = "Family Services Agency * 100 Sample Street * Springfield, ST 00000"
        Me.Label118.Top = 7.698!
        Me.Label118.Width = 8.026!
        '
        'Label119
        '
        Me.Label119.Height = 0.1660001!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 0.01!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; text-decora" &
    "tion: none; ddo-char-set: 1"
        Me.Label119.Tag = "DetailType=2"
        Me.Label119.Text = "(555) 555-0100 o (555)555-0101"
        Me.Label119.Top = 7.914!
        Me.Label119.Width = 7.974!
        '
        'Label120
        '
        Me.Label120.Height = 0.1670003!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 4.827001!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label120.Tag = ""
        Me.Label120.Text = "Payment Month"
        Me.Label120.Top = 9.123!
        Me.Label120.Width = 0.9480007!
        '
        'Label121
        '
        Me.Label121.Height = 0.1920004!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 4.827!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "0"
        Me.Label121.Tag = ""
        Me.Label121.Text = "Total Amt. Paid $"
        Me.Label121.Top = 9.883!
        Me.Label121.Width = 1.1!
        '
        'Label123
        '
        Me.Label123.Height = 0.1502495!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 4.827!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label123.Tag = ""
        Me.Label123.Text = "FRS Initials"
        Me.Label123.Top = 9.519!
        Me.Label123.Width = 0.9480007!
        '
        'Label124
        '
        Me.Label124.Height = 0.1810005!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 4.827!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label124.Tag = ""
        Me.Label124.Text = "Entry Date"
        Me.Label124.Top = 8.775!
        Me.Label124.Width = 0.8899999!
        '
        'Line40
        '
        Me.Line40.Height = 0.0!
        Me.Line40.Left = 5.499!
        Me.Line40.LineWeight = 2.0!
        Me.Line40.Name = "Line40"
        Me.Line40.Tag = ""
        Me.Line40.Top = 8.89!
        Me.Line40.Width = 2.321!
        Me.Line40.X1 = 5.499!
        Me.Line40.X2 = 7.82!
        Me.Line40.Y1 = 8.89!
        Me.Line40.Y2 = 8.89!
        '
        'Line41
        '
        Me.Line41.Height = 0.0!
        Me.Line41.Left = 5.57!
        Me.Line41.LineWeight = 2.0!
        Me.Line41.Name = "Line41"
        Me.Line41.Tag = ""
        Me.Line41.Top = 9.634!
        Me.Line41.Width = 2.25!
        Me.Line41.X1 = 5.57!
        Me.Line41.X2 = 7.82!
        Me.Line41.Y1 = 9.634!
        Me.Line41.Y2 = 9.634!
        '
        'Line42
        '
        Me.Line42.Height = 0.0!
        Me.Line42.Left = 5.911!
        Me.Line42.LineWeight = 2.0!
        Me.Line42.Name = "Line42"
        Me.Line42.Tag = ""
        Me.Line42.Top = 9.998!
        Me.Line42.Width = 1.909!
        Me.Line42.X1 = 5.911!
        Me.Line42.X2 = 7.82!
        Me.Line42.Y1 = 9.998!
        Me.Line42.Y2 = 9.998!
        '
        'Label125
        '
        Me.Label125.Height = 0.1670003!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 2.298!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label125.Tag = ""
        Me.Label125.Text = "X"
        Me.Label125.Top = 9.123!
        Me.Label125.Width = 0.3020008!
        '
        'Label126
        '
        Me.Label126.Height = 0.1920004!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 2.298!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label126.Tag = ""
        Me.Label126.Text = "X"
        Me.Label126.Top = 9.883!
        Me.Label126.Width = 0.3360007!
        '
        'Label127
        '
        Me.Label127.Height = 0.1502495!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 2.298!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label127.Tag = ""
        Me.Label127.Text = "X"
        Me.Label127.Top = 9.519!
        Me.Label127.Width = 0.3020008!
        '
        'Label129
        '
        Me.Label129.Height = 0.1810005!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 2.298!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label129.Tag = ""
        Me.Label129.Text = "X"
        Me.Label129.Top = 8.775!
        Me.Label129.Width = 0.1919999!
        '
        'Line43
        '
        Me.Line43.Height = 0.0!
        Me.Line43.Left = 2.49!
        Me.Line43.LineWeight = 2.0!
        Me.Line43.Name = "Line43"
        Me.Line43.Tag = ""
        Me.Line43.Top = 8.889999!
        Me.Line43.Width = 0.904!
        Me.Line43.X1 = 2.49!
        Me.Line43.X2 = 3.394!
        Me.Line43.Y1 = 8.889999!
        Me.Line43.Y2 = 8.889999!
        '
        'Label130
        '
        Me.Label130.Height = 0.1810005!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 3.441!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label130.Tag = ""
        Me.Label130.Text = "="
        Me.Label130.Top = 8.775!
        Me.Label130.Width = 0.1919999!
        '
        'Line44
        '
        Me.Line44.Height = 0.0!
        Me.Line44.Left = 3.633001!
        Me.Line44.LineWeight = 2.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Tag = ""
        Me.Line44.Top = 8.889999!
        Me.Line44.Width = 0.904001!
        Me.Line44.X1 = 3.633001!
        Me.Line44.X2 = 4.537002!
        Me.Line44.Y1 = 8.889999!
        Me.Line44.Y2 = 8.889999!
        '
        'Line45
        '
        Me.Line45.Height = 0.0!
        Me.Line45.Left = 2.49!
        Me.Line45.LineWeight = 2.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Tag = ""
        Me.Line45.Top = 9.248!
        Me.Line45.Width = 0.904!
        Me.Line45.X1 = 2.49!
        Me.Line45.X2 = 3.394!
        Me.Line45.Y1 = 9.248!
        Me.Line45.Y2 = 9.248!
        '
        'Label131
        '
        Me.Label131.Height = 0.1810005!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 3.441!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label131.Tag = ""
        Me.Label131.Text = "="
        Me.Label131.Top = 9.132999!
        Me.Label131.Width = 0.1919999!
        '
        'Line46
        '
        Me.Line46.Height = 0.0!
        Me.Line46.Left = 3.633!
        Me.Line46.LineWeight = 2.0!
        Me.Line46.Name = "Line46"
        Me.Line46.Tag = ""
        Me.Line46.Top = 9.248!
        Me.Line46.Width = 0.9040003!
        Me.Line46.X1 = 3.633!
        Me.Line46.X2 = 4.537!
        Me.Line46.Y1 = 9.248!
        Me.Line46.Y2 = 9.248!
        '
        'Line47
        '
        Me.Line47.Height = 0.0!
        Me.Line47.Left = 2.49!
        Me.Line47.LineWeight = 2.0!
        Me.Line47.Name = "Line47"
        Me.Line47.Tag = ""
        Me.Line47.Top = 9.634!
        Me.Line47.Width = 0.904!
        Me.Line47.X1 = 2.49!
        Me.Line47.X2 = 3.394!
        Me.Line47.Y1 = 9.634!
        Me.Line47.Y2 = 9.634!
        '
        'Label132
        '
        Me.Label132.Height = 0.1810005!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 3.441!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label132.Tag = ""
        Me.Label132.Text = "="
        Me.Label132.Top = 9.519!
        Me.Label132.Width = 0.1919999!
        '
        'Line48
        '
        Me.Line48.Height = 0.0!
        Me.Line48.Left = 3.633!
        Me.Line48.LineWeight = 2.0!
        Me.Line48.Name = "Line48"
        Me.Line48.Tag = ""
        Me.Line48.Top = 9.634!
        Me.Line48.Width = 0.9040003!
        Me.Line48.X1 = 3.633!
        Me.Line48.X2 = 4.537!
        Me.Line48.Y1 = 9.634!
        Me.Line48.Y2 = 9.634!
        '
        'Label133
        '
        Me.Label133.Height = 0.1810005!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 3.441!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label133.Tag = ""
        Me.Label133.Text = "="
        Me.Label133.Top = 9.924001!
        Me.Label133.Width = 0.1919999!
        '
        'Label134
        '
        Me.Label134.Height = 0.1810005!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 0.08799981!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label134.Tag = ""
        Me.Label134.Text = "RMR Benefit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label134.Top = 8.775!
        Me.Label134.Width = 0.763!
        '
        'Line49
        '
        Me.Line49.Height = 0.0!
        Me.Line49.Left = 0.8509997!
        Me.Line49.LineWeight = 2.0!
        Me.Line49.Name = "Line49"
        Me.Line49.Tag = ""
        Me.Line49.Top = 8.889999!
        Me.Line49.Width = 1.447!
        Me.Line49.X1 = 0.8509997!
        Me.Line49.X2 = 2.298!
        Me.Line49.Y1 = 8.889999!
        Me.Line49.Y2 = 8.889999!
        '
        'Line50
        '
        Me.Line50.Height = 0.0!
        Me.Line50.Left = 0.088!
        Me.Line50.LineWeight = 2.0!
        Me.Line50.Name = "Line50"
        Me.Line50.Tag = ""
        Me.Line50.Top = 9.248!
        Me.Line50.Width = 2.21!
        Me.Line50.X1 = 0.088!
        Me.Line50.X2 = 2.298!
        Me.Line50.Y1 = 9.248!
        Me.Line50.Y2 = 9.248!
        '
        'Line51
        '
        Me.Line51.Height = 0.0!
        Me.Line51.Left = 0.088!
        Me.Line51.LineWeight = 2.0!
        Me.Line51.Name = "Line51"
        Me.Line51.Tag = ""
        Me.Line51.Top = 9.634!
        Me.Line51.Width = 2.21!
        Me.Line51.X1 = 0.088!
        Me.Line51.X2 = 2.298!
        Me.Line51.Y1 = 9.634!
        Me.Line51.Y2 = 9.634!
        '
        'Label135
        '
        Me.Label135.Height = 0.2160001!
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 0.016!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: center; text-decora" &
    "tion: none; ddo-char-set: 1"
        Me.Label135.Tag = ""
        Me.Label135.Text = "For Office Use Only/Solamente para uso de Oficina"
        Me.Label135.Top = 8.455!
        Me.Label135.Width = 7.881!
        '
        'Label136
        '
        Me.Label136.Height = 0.497!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 6.036!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        Me.Label136.Tag = "DetailType=2"
        Me.Label136.Text = "Provider Grand Total/Suma Total:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "$_______________" &
    "________"
        Me.Label136.Top = 1.871!
        Me.Label136.Width = 1.932!
        '
        'Line52
        '
        Me.Line52.Height = 0.0!
        Me.Line52.Left = 2.49!
        Me.Line52.LineWeight = 2.0!
        Me.Line52.Name = "Line52"
        Me.Line52.Tag = ""
        Me.Line52.Top = 9.998!
        Me.Line52.Width = 0.904!
        Me.Line52.X1 = 2.49!
        Me.Line52.X2 = 3.394!
        Me.Line52.Y1 = 9.998!
        Me.Line52.Y2 = 9.998!
        '
        'Line53
        '
        Me.Line53.Height = 0.0!
        Me.Line53.Left = 3.633!
        Me.Line53.LineWeight = 2.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Tag = ""
        Me.Line53.Top = 9.998!
        Me.Line53.Width = 0.9040003!
        Me.Line53.X1 = 3.633!
        Me.Line53.X2 = 4.537!
        Me.Line53.Y1 = 9.998!
        Me.Line53.Y2 = 9.998!
        '
        'Line54
        '
        Me.Line54.Height = 0.0!
        Me.Line54.Left = 0.088!
        Me.Line54.LineWeight = 2.0!
        Me.Line54.Name = "Line54"
        Me.Line54.Tag = ""
        Me.Line54.Top = 9.998!
        Me.Line54.Width = 2.21!
        Me.Line54.X1 = 0.088!
        Me.Line54.X2 = 2.298!
        Me.Line54.Y1 = 9.998!
        Me.Line54.Y2 = 9.998!
        '
        'Shape29
        '
        Me.Shape29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape29.Height = 0.6230001!
        Me.Shape29.Left = 0.0!
        Me.Shape29.LineWeight = 0.0!
        Me.Shape29.Name = "Shape29"
        Me.Shape29.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape29.Tag = "DetailType=2"
        Me.Shape29.Top = 1.788!
        Me.Shape29.Width = 2.0!
        '
        'Shape30
        '
        Me.Shape30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape30.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape30.Height = 0.6230001!
        Me.Shape30.Left = 2.0!
        Me.Shape30.LineWeight = 0.0!
        Me.Shape30.Name = "Shape30"
        Me.Shape30.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape30.Tag = "DetailType=2"
        Me.Shape30.Top = 1.788!
        Me.Shape30.Width = 2.0!
        '
        'Shape31
        '
        Me.Shape31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape31.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape31.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape31.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape31.Height = 0.6230001!
        Me.Shape31.Left = 4.0!
        Me.Shape31.LineWeight = 0.0!
        Me.Shape31.Name = "Shape31"
        Me.Shape31.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape31.Tag = "DetailType=2"
        Me.Shape31.Top = 1.788!
        Me.Shape31.Width = 2.0!
        '
        'Shape32
        '
        Me.Shape32.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape32.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape32.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape32.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape32.Height = 0.58!
        Me.Shape32.Left = 6.0!
        Me.Shape32.LineWeight = 0.0!
        Me.Shape32.Name = "Shape32"
        Me.Shape32.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape32.Tag = "DetailType=2"
        Me.Shape32.Top = 0.568!
        Me.Shape32.Width = 2.0!
        '
        'Shape33
        '
        Me.Shape33.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape33.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape33.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape33.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape33.Height = 0.58!
        Me.Shape33.Left = 4.0!
        Me.Shape33.LineWeight = 0.0!
        Me.Shape33.Name = "Shape33"
        Me.Shape33.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape33.Tag = "DetailType=2"
        Me.Shape33.Top = 0.568!
        Me.Shape33.Width = 2.0!
        '
        'Shape34
        '
        Me.Shape34.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape34.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape34.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape34.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape34.Height = 0.58!
        Me.Shape34.Left = 2.0!
        Me.Shape34.LineWeight = 0.0!
        Me.Shape34.Name = "Shape34"
        Me.Shape34.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape34.Tag = "DetailType=2"
        Me.Shape34.Top = 0.568!
        Me.Shape34.Width = 2.0!
        '
        'Shape35
        '
        Me.Shape35.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape35.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape35.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape35.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape35.Height = 0.58!
        Me.Shape35.Left = 0.0!
        Me.Shape35.LineWeight = 0.0!
        Me.Shape35.Name = "Shape35"
        Me.Shape35.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape35.Tag = "DetailType=2"
        Me.Shape35.Top = 0.568!
        Me.Shape35.Width = 2.0!
        '
        'txtSpanish
        '
        Me.txtSpanish.DataField = "ProviderSpanish"
        Me.txtSpanish.Height = 0.2!
        Me.txtSpanish.Left = 0.1090002!
        Me.txtSpanish.Name = "txtSpanish"
        Me.txtSpanish.Style = "background-color: Turquoise"
        Me.txtSpanish.Text = "Spanish"
        Me.txtSpanish.Top = 3.019!
        Me.txtSpanish.Visible = False
        Me.txtSpanish.Width = 1.0!
        '
        'AttendanceSheetReport_GARBEMEX
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.026!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstName)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.TimeSheetIDHeader)
        Me.Sections.Add(Me.SpanishPage)
        Me.Sections.Add(Me.PageGroup)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageGroupFooter)
        Me.Sections.Add(Me.SpanishPageFooter)
        Me.Sections.Add(Me.TImeSheetIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortByFirstNameFooter)
        Me.Sections.Add(Me.SortByLastNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" &
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtDay27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label251, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay14, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
