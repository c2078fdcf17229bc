Imports System.Text
Imports CAREData
Imports GrapeCity.ActiveReports

Partial Public Class AttendanceSheetReport_TALREVAN_DailySignature_Old
  Inherits GrapeCity.ActiveReports.SectionReport

  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponentPart3()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_TALREVAN_DailySignature_Old))
    '
    'Line140
    '
    Me.Line140.Left = 0.34375!
    Me.Line140.LineWeight = 1.0!
    Me.Line140.Name = "Line140"
    Me.Line140.Tag = ""
    Me.Line140.Top = 6.625!
    Me.Line140.Width = 7.645833!
    Me.Line140.X1 = 0.34375!
    Me.Line140.X2 = 7.989583!
    Me.Line140.Y1 = 6.625!
    Me.Line140.Y2 = 6.625!
    '
    'Line150
    '
    Me.Line150.Height = 0!
    Me.Line150.Left = 0.34375!
    Me.Line150.LineWeight = 1.0!
    Me.Line150.Name = "Line150"
    Me.Line150.Tag = ""
    Me.Line150.Top = 6.8125!
    Me.Line150.Width = 7.645833!
    Me.Line150.X1 = 0.34375!
    Me.Line150.X2 = 7.989583!
    Me.Line150.Y1 = 6.8125!
    Me.Line150.Y2 = 6.8125!
    '
    'Line160
    '
    Me.Line160.Height = 0!
    Me.Line160.Left = 0.34375!
    Me.Line160.LineWeight = 1.0!
    Me.Line160.Name = "Line160"
    Me.Line160.Tag = ""
    Me.Line160.Top = 7.0!
    Me.Line160.Width = 7.645833!
    Me.Line160.X1 = 0.34375!
    Me.Line160.X2 = 7.989583!
    Me.Line160.Y1 = 7.0!
    Me.Line160.Y2 = 7.0!
    '
    'Line170
    '
    Me.Line170.Height = 0!
    Me.Line170.Left = 0.34375!
    Me.Line170.LineWeight = 1.0!
    Me.Line170.Name = "Line170"
    Me.Line170.Tag = ""
    Me.Line170.Top = 7.1875!
    Me.Line170.Width = 7.645833!
    Me.Line170.X1 = 0.34375!
    Me.Line170.X2 = 7.989583!
    Me.Line170.Y1 = 7.1875!
    Me.Line170.Y2 = 7.1875!
    '
    'Line180
    '
    Me.Line180.Height = 0!
    Me.Line180.Left = 0.34375!
    Me.Line180.LineWeight = 1.0!
    Me.Line180.Name = "Line180"
    Me.Line180.Tag = ""
    Me.Line180.Top = 7.375!
    Me.Line180.Width = 7.645833!
    Me.Line180.X1 = 0.34375!
    Me.Line180.X2 = 7.989583!
    Me.Line180.Y1 = 7.375!
    Me.Line180.Y2 = 7.375!
    '
    'Line190
    '
    Me.Line190.Height = 0!
    Me.Line190.Left = 0.34375!
    Me.Line190.LineWeight = 1.0!
    Me.Line190.Name = "Line190"
    Me.Line190.Tag = ""
    Me.Line190.Top = 7.5625!
    Me.Line190.Width = 7.645833!
    Me.Line190.X1 = 0.34375!
    Me.Line190.X2 = 7.989583!
    Me.Line190.Y1 = 7.5625!
    Me.Line190.Y2 = 7.5625!
    '
    'Line201
    '
    Me.Line201.Height = 0!
    Me.Line201.Left = 0.34375!
    Me.Line201.LineWeight = 1.0!
    Me.Line201.Name = "Line201"
    Me.Line201.Tag = ""
    Me.Line201.Top = 7.75!
    Me.Line201.Width = 7.645833!
    Me.Line201.X1 = 0.34375!
    Me.Line201.X2 = 7.989583!
    Me.Line201.Y1 = 7.75!
    Me.Line201.Y2 = 7.75!
    '
    'Line210
    '
    Me.Line210.Height = 0!
    Me.Line210.Left = 0.34375!
    Me.Line210.LineWeight = 1.0!
    Me.Line210.Name = "Line210"
    Me.Line210.Tag = ""
    Me.Line210.Top = 7.9375!
    Me.Line210.Width = 7.645833!
    Me.Line210.X1 = 0.34375!
    Me.Line210.X2 = 7.989583!
    Me.Line210.Y1 = 7.9375!
    Me.Line210.Y2 = 7.9375!
    '
    'Line220
    '
    Me.Line220.Height = 0!
    Me.Line220.Left = 0.34375!
    Me.Line220.LineWeight = 1.0!
    Me.Line220.Name = "Line220"
    Me.Line220.Tag = ""
    Me.Line220.Top = 8.125!
    Me.Line220.Width = 7.645833!
    Me.Line220.X1 = 0.34375!
    Me.Line220.X2 = 7.989583!
    Me.Line220.Y1 = 8.125!
    Me.Line220.Y2 = 8.125!
    '
    'Line230
    '
    Me.Line230.Height = 0!
    Me.Line230.Left = 0.34375!
    Me.Line230.LineWeight = 1.0!
    Me.Line230.Name = "Line230"
    Me.Line230.Tag = ""
    Me.Line230.Top = 8.3125!
    Me.Line230.Width = 7.645833!
    Me.Line230.X1 = 0.34375!
    Me.Line230.X2 = 7.989583!
    Me.Line230.Y1 = 8.3125!
    Me.Line230.Y2 = 8.3125!
    '
    'Line240
    '
    Me.Line240.Height = 0!
    Me.Line240.Left = 0.34375!
    Me.Line240.LineWeight = 1.0!
    Me.Line240.Name = "Line240"
    Me.Line240.Tag = ""
    Me.Line240.Top = 8.5!
    Me.Line240.Width = 7.645833!
    Me.Line240.X1 = 0.34375!
    Me.Line240.X2 = 7.989583!
    Me.Line240.Y1 = 8.5!
    Me.Line240.Y2 = 8.5!
    '
    'Line250
    '
    Me.Line250.Height = 0!
    Me.Line250.Left = 0.34375!
    Me.Line250.LineWeight = 1.0!
    Me.Line250.Name = "Line250"
    Me.Line250.Tag = ""
    Me.Line250.Top = 8.6875!
    Me.Line250.Width = 7.645833!
    Me.Line250.X1 = 0.34375!
    Me.Line250.X2 = 7.989583!
    Me.Line250.Y1 = 8.6875!
    Me.Line250.Y2 = 8.6875!
    '
    'Line261
    '
    Me.Line261.Height = 0!
    Me.Line261.Left = 0.34375!
    Me.Line261.LineWeight = 1.0!
    Me.Line261.Name = "Line261"
    Me.Line261.Tag = ""
    Me.Line261.Top = 8.875!
    Me.Line261.Width = 7.645833!
    Me.Line261.X1 = 0.34375!
    Me.Line261.X2 = 7.989583!
    Me.Line261.Y1 = 8.875!
    Me.Line261.Y2 = 8.875!
    '
    'Line272
    '
    Me.Line272.Height = 0!
    Me.Line272.Left = 0.34375!
    Me.Line272.LineWeight = 1.0!
    Me.Line272.Name = "Line272"
    Me.Line272.Tag = ""
    Me.Line272.Top = 9.0625!
    Me.Line272.Width = 7.645833!
    Me.Line272.X1 = 0.34375!
    Me.Line272.X2 = 7.989583!
    Me.Line272.Y1 = 9.0625!
    Me.Line272.Y2 = 9.0625!
    '
    'Line282
    '
    Me.Line282.Height = 0!
    Me.Line282.Left = 0.34375!
    Me.Line282.LineWeight = 1.0!
    Me.Line282.Name = "Line282"
    Me.Line282.Tag = ""
    Me.Line282.Top = 9.25!
    Me.Line282.Width = 7.645833!
    Me.Line282.X1 = 0.34375!
    Me.Line282.X2 = 7.989583!
    Me.Line282.Y1 = 9.25!
    Me.Line282.Y2 = 9.25!
    '
    'Line2900
    '
    Me.Line2900.Height = 0!
    Me.Line2900.Left = 0.34375!
    Me.Line2900.LineWeight = 1.0!
    Me.Line2900.Name = "Line2900"
    Me.Line2900.Tag = ""
    Me.Line2900.Top = 9.4375!
    Me.Line2900.Width = 7.645833!
    Me.Line2900.X1 = 0.34375!
    Me.Line2900.X2 = 7.989583!
    Me.Line2900.Y1 = 9.4375!
    Me.Line2900.Y2 = 9.4375!
    '
    'Line3000
    '
    Me.Line3000.Height = 0!
    Me.Line3000.Left = 0.34375!
    Me.Line3000.LineWeight = 1.0!
    Me.Line3000.Name = "Line3000"
    Me.Line3000.Tag = ""
    Me.Line3000.Top = 9.625!
    Me.Line3000.Width = 7.645833!
    Me.Line3000.X1 = 0.34375!
    Me.Line3000.X2 = 7.989583!
    Me.Line3000.Y1 = 9.625!
    Me.Line3000.Y2 = 9.625!
    '
    'Label223
    '
    Me.Label223.Height = 0.1666667!
    Me.Label223.HyperLink = Nothing
    Me.Label223.Left = 0.1041667!
    Me.Label223.Name = "Label223"
    Me.Label223.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label223.Tag = ""
    Me.Label223.Text = "As the parent,"
    Me.Label223.Top = 9.833333!
    Me.Label223.Width = 0.7708333!
    '
    'Label224
    '
    Me.Label224.Height = 0.15625!
    Me.Label224.HyperLink = Nothing
    Me.Label224.Left = 0.875!
    Me.Label224.Name = "Label224"
    Me.Label224.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label224.Tag = ""
    Me.Label224.Text = "I declare under penalty of perjury that the information above is an accurate reco" &
  "rd of child care provided and that during this time period "
    Me.Label224.Top = 9.84375!
    Me.Label224.Width = 7.052083!
    '
    'Label225
    '
    Me.Label225.Height = 0.15625!
    Me.Label225.HyperLink = Nothing
    Me.Label225.Left = 0.1041667!
    Me.Label225.Name = "Label225"
    Me.Label225.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label225.Tag = ""
    Me.Label225.Text = "I was employed, or attending training/school, or other qualifying activity.  I ha" &
  "ve read all the program rules printed on the back of this form."
    Me.Label225.Top = 9.979167!
    Me.Label225.Width = 7.208333!
    '
    'Label226
    '
    Me.Label226.Height = 0.1666667!
    Me.Label226.HyperLink = Nothing
    Me.Label226.Left = 0.1041667!
    Me.Label226.Name = "Label226"
    Me.Label226.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
  "left"
    Me.Label226.Tag = ""
    Me.Label226.Text = "Como el padre,"
    Me.Label226.Top = 10.125!
    Me.Label226.Width = 0.875!
    '
    'Label227
    '
    Me.Label227.Height = 0.1666667!
    Me.Label227.HyperLink = Nothing
    Me.Label227.Left = 0.9270833!
    Me.Label227.Name = "Label227"
    Me.Label227.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
  "left"
    Me.Label227.Tag = ""
    Me.Label227.Text = "declaro bajo pena de perjurio que la información que he indicado del cuidado infan" &
  "til proveído es correcta y verdadera.  Durante éste "
    Me.Label227.Top = 10.125!
    Me.Label227.Width = 7.010417!
    '
    'Label228
    '
    Me.Label228.Height = 0.2916667!
    Me.Label228.HyperLink = Nothing
    Me.Label228.Left = 0.1041667!
    Me.Label228.Name = "Label228"
    Me.Label228.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
  "left"
    Me.Label228.Tag = ""
    Me.Label228.Text = "período de tiempo yo estaba empleado o asistiendo a un entrenamiento/escuela u otr" &
  "a actividad calificada.  Yo he leído todas las reglas en la parte posterior de é" &
  "sta forma."
    Me.Label228.Top = 10.26042!
    Me.Label228.Width = 7.854167!
    '
    'Label229
    '
    Me.Label229.Height = 0.15625!
    Me.Label229.HyperLink = Nothing
    Me.Label229.Left = 0.1041667!
    Me.Label229.Name = "Label229"
    Me.Label229.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label229.Tag = ""
    Me.Label229.Text = "As the provider,"
    Me.Label229.Top = 11.09375!
    Me.Label229.Width = 0.875!
    '
    'Label230
    '
    Me.Label230.Height = 0.15625!
    Me.Label230.HyperLink = Nothing
    Me.Label230.Left = 0.96875!
    Me.Label230.Name = "Label230"
    Me.Label230.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label230.Tag = ""
    Me.Label230.Text = "I declare under penalty of perjury that the information above is true and correct," &
  " and that the child care as stated above was provided."
    Me.Label230.Top = 11.10417!
    Me.Label230.Width = 6.895833!
    '
    'Label231
    '
    Me.Label231.Height = 0.1666667!
    Me.Label231.HyperLink = Nothing
    Me.Label231.Left = 0.1041667!
    Me.Label231.Name = "Label231"
    Me.Label231.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label231.Tag = ""
    Me.Label231.Text = "I understand that I may be required to repay any overpayment.  I have read all th" &
  "e program rules printed on the back of this form."
    Me.Label231.Top = 11.25!
    Me.Label231.Width = 6.864583!
    '
    'Label232
    '
    Me.Label232.Height = 0.1666667!
    Me.Label232.HyperLink = Nothing
    Me.Label232.Left = 0.1041667!
    Me.Label232.Name = "Label232"
    Me.Label232.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
  "left"
    Me.Label232.Tag = ""
    Me.Label232.Text = "Como el proveedor,"
    Me.Label232.Top = 11.39583!
    Me.Label232.Width = 1.083333!
    '
    'Label233
    '
    Me.Label233.Height = 0.1666667!
    Me.Label233.HyperLink = Nothing
    Me.Label233.Left = 1.177083!
    Me.Label233.Name = "Label233"
    Me.Label233.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
  "left"
    Me.Label233.Tag = ""
    Me.Label233.Text = "declaro bajo pena de perjurio que la información indicada del cuidado infantil es " &
  "correcta y verdadera, y que éste es el cuidado "
    Me.Label233.Top = 11.39583!
    Me.Label233.Width = 6.697917!
    '
    'Label234
    '
    Me.Label234.Height = 0.3125!
    Me.Label234.HyperLink = Nothing
    Me.Label234.Left = 0.1041667!
    Me.Label234.Name = "Label234"
    Me.Label234.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
  "left"
    Me.Label234.Tag = ""
    Me.Label234.Text = "infantil que fue proveído.  Yo entiendo que puedo ser requerido a devolver cualqui" &
  "er sobrepago.  Yo he leído todas las reglas del programa que están en la parte p" &
  "osterior de ésta forma."
    Me.Label234.Top = 11.53125!
    Me.Label234.Width = 7.864583!
    '
    'Label235
    '
    Me.Label235.Height = 0.1458333!
    Me.Label235.HyperLink = Nothing
    Me.Label235.Left = 0.1458333!
    Me.Label235.Name = "Label235"
    Me.Label235.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label235.Tag = ""
    Me.Label235.Text = "Parent's Full Signature /"
    Me.Label235.Top = 10.79167!
    Me.Label235.Width = 1.489583!
    '
    'Label239
    '
    Me.Label239.Height = 0.1458333!
    Me.Label239.HyperLink = Nothing
    Me.Label239.Left = 1.448!
    Me.Label239.Name = "Label239"
    Me.Label239.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
  "left"
    Me.Label239.Tag = ""
    Me.Label239.Text = "Firma Completa Del Padre"
    Me.Label239.Top = 10.791!
    Me.Label239.Width = 1.635417!
    '
    'Label240
    '
    Me.Label240.Height = 0.1354167!
    Me.Label240.HyperLink = Nothing
    Me.Label240.Left = 6.041667!
    Me.Label240.Name = "Label240"
    Me.Label240.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label240.Tag = ""
    Me.Label240.Text = "Date /"
    Me.Label240.Top = 10.79167!
    Me.Label240.Width = 0.3958333!
    '
    'Label241
    '
    Me.Label241.Height = 0.1354167!
    Me.Label241.HyperLink = Nothing
    Me.Label241.Left = 6.375!
    Me.Label241.Name = "Label241"
    Me.Label241.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
  "left"
    Me.Label241.Tag = ""
    Me.Label241.Text = "Fecha"
    Me.Label241.Top = 10.79167!
    Me.Label241.Width = 0.40625!
    '
    'Label242
    '
    Me.Label242.Height = 0.15625!
    Me.Label242.HyperLink = Nothing
    Me.Label242.Left = 0.1458333!
    Me.Label242.Name = "Label242"
    Me.Label242.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label242.Tag = ""
    Me.Label242.Text = "Provider's Full Signature /"
    Me.Label242.Top = 12.07292!
    Me.Label242.Width = 1.489583!
    '
    'Label245
    '
    Me.Label245.Height = 0.15625!
    Me.Label245.HyperLink = Nothing
    Me.Label245.Left = 1.552083!
    Me.Label245.Name = "Label245"
    Me.Label245.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
  "left"
    Me.Label245.Tag = ""
    Me.Label245.Text = "Firma Completa Del Proveedor"
    Me.Label245.Top = 12.07292!
    Me.Label245.Width = 1.677083!
    '
    'Label246
    '
    Me.Label246.Height = 0.1458333!
    Me.Label246.HyperLink = Nothing
    Me.Label246.Left = 6.041667!
    Me.Label246.Name = "Label246"
    Me.Label246.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label246.Tag = ""
    Me.Label246.Text = "Date /"
    Me.Label246.Top = 12.07292!
    Me.Label246.Width = 0.3541667!
    '
    'Label247
    '
    Me.Label247.Height = 0.1458333!
    Me.Label247.HyperLink = Nothing
    Me.Label247.Left = 6.375!
    Me.Label247.Name = "Label247"
    Me.Label247.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
  "left"
    Me.Label247.Tag = ""
    Me.Label247.Text = "Fecha"
    Me.Label247.Top = 12.07292!
    Me.Label247.Width = 0.3645833!
    '
    'Label277
    '
    Me.Label277.Height = 0.15625!
    Me.Label277.HyperLink = Nothing
    Me.Label277.Left = 1.791667!
    Me.Label277.Name = "Label277"
    Me.Label277.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label277.Tag = ""
    Me.Label277.Text = "Payment Calculations & Notes"
    Me.Label277.Top = 12.36458!
    Me.Label277.Width = 2.010333!
    '
    'Line334
    '
    Me.Line334.Height = 0.9270802!
    Me.Line334.Left = 1.739583!
    Me.Line334.LineWeight = 1.0!
    Me.Line334.Name = "Line334"
    Me.Line334.Tag = ""
    Me.Line334.Top = 12.375!
    Me.Line334.Width = 0!
    Me.Line334.X1 = 1.739583!
    Me.Line334.X2 = 1.739583!
    Me.Line334.Y1 = 12.375!
    Me.Line334.Y2 = 13.30208!
    '
    'Line335
    '
    Me.Line335.Height = 0.9270802!
    Me.Line335.Left = 5.770833!
    Me.Line335.LineWeight = 1.0!
    Me.Line335.Name = "Line335"
    Me.Line335.Tag = ""
    Me.Line335.Top = 12.375!
    Me.Line335.Width = 0!
    Me.Line335.X1 = 5.770833!
    Me.Line335.X2 = 5.770833!
    Me.Line335.Y1 = 12.375!
    Me.Line335.Y2 = 13.30208!
    '
    'Line237
    '
    Me.Line237.Height = 0!
    Me.Line237.Left = 0.1041667!
    Me.Line237.LineWeight = 1.0!
    Me.Line237.Name = "Line237"
    Me.Line237.Tag = ""
    Me.Line237.Top = 10.79167!
    Me.Line237.Width = 3.760416!
    Me.Line237.X1 = 0.1041667!
    Me.Line237.X2 = 3.864583!
    Me.Line237.Y1 = 10.79167!
    Me.Line237.Y2 = 10.79167!
    '
    'Line238
    '
    Me.Line238.Height = 0!
    Me.Line238.Left = 5.75!
    Me.Line238.LineWeight = 1.0!
    Me.Line238.Name = "Line238"
    Me.Line238.Tag = ""
    Me.Line238.Top = 10.79167!
    Me.Line238.Width = 1.416667!
    Me.Line238.X1 = 5.75!
    Me.Line238.X2 = 7.166667!
    Me.Line238.Y1 = 10.79167!
    Me.Line238.Y2 = 10.79167!
    '
    'Line243
    '
    Me.Line243.Height = 0!
    Me.Line243.Left = 0.1041667!
    Me.Line243.LineWeight = 1.0!
    Me.Line243.Name = "Line243"
    Me.Line243.Tag = ""
    Me.Line243.Top = 12.08333!
    Me.Line243.Width = 3.759722!
    Me.Line243.X1 = 0.1041667!
    Me.Line243.X2 = 3.863889!
    Me.Line243.Y1 = 12.08333!
    Me.Line243.Y2 = 12.08333!
    '
    'Line244
    '
    Me.Line244.Height = 0!
    Me.Line244.Left = 5.75!
    Me.Line244.LineWeight = 1.0!
    Me.Line244.Name = "Line244"
    Me.Line244.Tag = ""
    Me.Line244.Top = 12.08333!
    Me.Line244.Width = 1.415972!
    Me.Line244.X1 = 5.75!
    Me.Line244.X2 = 7.165972!
    Me.Line244.Y1 = 12.08333!
    Me.Line244.Y2 = 12.08333!
    '
    'Label337
    '
    Me.Label337.Height = 0.1666667!
    Me.Label337.HyperLink = Nothing
    Me.Label337.Left = 3.916667!
    Me.Label337.Name = "Label337"
    Me.Label337.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label337.Tag = ""
    Me.Label337.Text = "TOTAL PAID = $ "
    Me.Label337.Top = 13.08333!
    Me.Label337.Width = 0.90625!
    '
    'Line338
    '
    Me.Line338.Height = 0!
    Me.Line338.Left = 4.791667!
    Me.Line338.LineWeight = 1.0!
    Me.Line338.Name = "Line338"
    Me.Line338.Tag = ""
    Me.Line338.Top = 13.20833!
    Me.Line338.Width = 0.916666!
    Me.Line338.X1 = 4.791667!
    Me.Line338.X2 = 5.708333!
    Me.Line338.Y1 = 13.20833!
    Me.Line338.Y2 = 13.20833!
    '
    'Label274
    '
    Me.Label274.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label274.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label274.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label274.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label274.Height = 0.125!
    Me.Label274.HyperLink = Nothing
    Me.Label274.Left = 0!
    Me.Label274.Name = "Label274"
    Me.Label274.Style = "background-color: #FFFF99; color: Black; font-size: 7pt; font-weight: bold; text-" &
  "align: center"
    Me.Label274.Tag = ""
    Me.Label274.Text = "PROVIDER PAYMENT USE ONLY"
    Me.Label274.Top = 12.25!
    Me.Label274.Width = 7.989583!
    '
    'Label195
    '
    Me.Label195.Height = 0.15625!
    Me.Label195.HyperLink = Nothing
    Me.Label195.Left = 5.364583!
    Me.Label195.Name = "Label195"
    Me.Label195.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
    Me.Label195.Tag = ""
    Me.Label195.Text = "Time Out"
    Me.Label195.Top = 3.71875!
    Me.Label195.Width = 0.5!
    '
    'Label183
    '
    Me.Label183.Height = 0.2083333!
    Me.Label183.HyperLink = Nothing
    Me.Label183.Left = 0!
    Me.Label183.Name = "Label183"
    Me.Label183.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-a" &
  "lign: center"
    Me.Label183.Tag = ""
    Me.Label183.Text = "ATTENDANCE SHEET"
    Me.Label183.Top = 0.2083333!
    Me.Label183.Width = 8.0!
    '
    'txtProviderName
    '
    Me.txtProviderName.DataField = "ProviderName"
    Me.txtProviderName.Height = 0.2083333!
    Me.txtProviderName.Left = 0.5!
    Me.txtProviderName.Name = "txtProviderName"
    Me.txtProviderName.Style = "background-color: White; color: Black; font-weight: bold; text-align: left; white" &
  "-space: nowrap; ddo-wrap-mode: nowrap"
    Me.txtProviderName.Tag = ""
    Me.txtProviderName.Text = "ProviderName"
    Me.txtProviderName.Top = 1.416667!
    Me.txtProviderName.Width = 3.125!
    '
    'txtProviderAddress1
    '
    Me.txtProviderAddress1.DataField = "Address1"
    Me.txtProviderAddress1.Height = 0.2083333!
    Me.txtProviderAddress1.Left = 0.5!
    Me.txtProviderAddress1.Name = "txtProviderAddress1"
    Me.txtProviderAddress1.Style = "background-color: White; color: Black; font-weight: bold; text-align: left; white" &
  "-space: nowrap; ddo-wrap-mode: nowrap"
    Me.txtProviderAddress1.Tag = ""
    Me.txtProviderAddress1.Text = "Address1"
    Me.txtProviderAddress1.Top = 1.666667!
    Me.txtProviderAddress1.Width = 3.125!
    '
    'txtProviderID
    '
    Me.txtProviderID.DataField = "ProviderID"
    Me.txtProviderID.Height = 0.1666667!
    Me.txtProviderID.Left = 3.979167!
    Me.txtProviderID.Name = "txtProviderID"
    Me.txtProviderID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
  "ign: left"
    Me.txtProviderID.Tag = ""
    Me.txtProviderID.Text = "ProviderID"
    Me.txtProviderID.Top = 1.833333!
    Me.txtProviderID.Width = 0.625!
    '
    'txtProviderPhone
    '
    Me.txtProviderPhone.DataField = "Phone"
    Me.txtProviderPhone.Height = 0.1666667!
    Me.txtProviderPhone.Left = 4.645833!
    Me.txtProviderPhone.Name = "txtProviderPhone"
    Me.txtProviderPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
  "lign: left"
    Me.txtProviderPhone.Tag = ""
    Me.txtProviderPhone.Text = "=FixPhoneFormat([Phone])"
    Me.txtProviderPhone.Top = 2.25!
    Me.txtProviderPhone.Width = 0.8541667!
    '
    'txtProgramName
    '
    Me.txtProgramName.DataField = "ProgramName"
    Me.txtProgramName.Height = 0.1666667!
    Me.txtProgramName.Left = 6.093!
    Me.txtProgramName.Name = "txtProgramName"
    Me.txtProgramName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
  "ign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
    Me.txtProgramName.Tag = ""
    Me.txtProgramName.Text = "ProgramName"
    Me.txtProgramName.Top = 2.25!
    Me.txtProgramName.Width = 1.907!
    '
    'txtChildID
    '
    Me.txtChildID.DataField = "ChildID"
    Me.txtChildID.Height = 0.1666667!
    Me.txtChildID.Left = 3.979167!
    Me.txtChildID.Name = "txtChildID"
    Me.txtChildID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
  "ign: left"
    Me.txtChildID.Tag = ""
    Me.txtChildID.Text = "ChildID"
    Me.txtChildID.Top = 0.5833333!
    Me.txtChildID.Width = 0.625!
    '
    'txtChildName
    '
    Me.txtChildName.DataField = "ChildName"
    Me.txtChildName.Height = 0.1666667!
    Me.txtChildName.Left = 5.229167!
    Me.txtChildName.Name = "txtChildName"
    Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
  "ign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
    Me.txtChildName.Tag = ""
    Me.txtChildName.Text = "ChildName"
    Me.txtChildName.Top = 0.5833333!
    Me.txtChildName.Width = 1.520833!
    '
    'Label17
    '
    Me.Label17.Height = 0.1666667!
    Me.Label17.HyperLink = Nothing
    Me.Label17.Left = 4.645833!
    Me.Label17.Name = "Label17"
    Me.Label17.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label17.Tag = ""
    Me.Label17.Text = "Child:"
    Me.Label17.Top = 0.5833333!
    Me.Label17.Width = 0.5409722!
    '
    'txtPrimaryParent
    '
    Me.txtPrimaryParent.DataField = "PrimaryFamilyName"
    Me.txtPrimaryParent.Height = 0.1666667!
    Me.txtPrimaryParent.Left = 5.229167!
    Me.txtPrimaryParent.Name = "txtPrimaryParent"
    Me.txtPrimaryParent.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
  "lign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
    Me.txtPrimaryParent.Tag = ""
    Me.txtPrimaryParent.Text = "PrimaryFamilyName"
    Me.txtPrimaryParent.Top = 1.0!
    Me.txtPrimaryParent.Width = 1.520833!
    '
    'Label19
    '
    Me.Label19.Height = 0.1666667!
    Me.Label19.HyperLink = Nothing
    Me.Label19.Left = 4.645833!
    Me.Label19.Name = "Label19"
    Me.Label19.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label19.Tag = ""
    Me.Label19.Text = "Parent A:"
    Me.Label19.Top = 1.0!
    Me.Label19.Width = 0.5416667!
    '
    'txtMonth
    '
    Me.txtMonth.DataField = "MonthYear"
    Me.txtMonth.Height = 0.2083333!
    Me.txtMonth.Left = 0!
    Me.txtMonth.Name = "txtMonth"
    Me.txtMonth.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-ali" &
  "gn: center"
    Me.txtMonth.Tag = ""
    Me.txtMonth.Text = "=Format([StartDate],""mmmm yyyy"")"
    Me.txtMonth.Top = 0!
    Me.txtMonth.Width = 8.0!
    '
    'txtDate
    '
    Me.txtDate.DataField = "Date"
    Me.txtDate.Height = 0.1666667!
    Me.txtDate.Left = 6.041667!
    Me.txtDate.Name = "txtDate"
    Me.txtDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" &
  "gn: left"
    Me.txtDate.Tag = ""
    Me.txtDate.Text = "=Format(Date(),""mm/dd/yy"")"
    Me.txtDate.Top = 0!
    Me.txtDate.Width = 0.7916667!
    '
    'txtChildAge
    '
    Me.txtChildAge.DataField = "Age"
    Me.txtChildAge.Height = 0.1666667!
    Me.txtChildAge.Left = 3.979167!
    Me.txtChildAge.Name = "txtChildAge"
    Me.txtChildAge.OutputFormat = resources.GetString("txtChildAge.OutputFormat")
    Me.txtChildAge.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
  "ign: left"
    Me.txtChildAge.Tag = ""
    Me.txtChildAge.Text = "=IIf(Forms!frptTimeSheet!chkBlank=False,GetAge([BirthDate]),Null)"
    Me.txtChildAge.Top = 0.7916667!
    Me.txtChildAge.Width = 0.625!
    '
    'Text89
    '
    Me.Text89.Height = 0.1666667!
    Me.Text89.HyperLink = Nothing
    Me.Text89.Left = 3.645833!
    Me.Text89.Name = "Text89"
    Me.Text89.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Text89.Tag = ""
    Me.Text89.Text = "Age:"
    Me.Text89.Top = 0.7916667!
    Me.Text89.Width = 0.29375!
    '
    'txtDOB
    '
    Me.txtDOB.DataField = "BirthDate"
    Me.txtDOB.Height = 0.1666667!
    Me.txtDOB.Left = 5.229167!
    Me.txtDOB.Name = "txtDOB"
    Me.txtDOB.OutputFormat = resources.GetString("txtDOB.OutputFormat")
    Me.txtDOB.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" &
  "gn: left"
    Me.txtDOB.Tag = ""
    Me.txtDOB.Text = "=IIf(Forms!frptTimeSheet!chkBlank=False,[BirthDate],Null)"
    Me.txtDOB.Top = 0.7923611!
    Me.txtDOB.Width = 1.0625!
    '
    'txtProviderAPID
    '
    Me.txtProviderAPID.DataField = "ProviderAPID"
    Me.txtProviderAPID.Height = 0.1666667!
    Me.txtProviderAPID.Left = 5.229167!
    Me.txtProviderAPID.Name = "txtProviderAPID"
    Me.txtProviderAPID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
  "lign: left"
    Me.txtProviderAPID.Tag = ""
    Me.txtProviderAPID.Text = "ProviderAPID"
    Me.txtProviderAPID.Top = 1.833333!
    Me.txtProviderAPID.Width = 1.21875!
    '
    'txtProviderCityStateZip
    '
    Me.txtProviderCityStateZip.DataField = "ProviderCityStateZip"
    Me.txtProviderCityStateZip.Height = 0.2083333!
    Me.txtProviderCityStateZip.Left = 0.5!
    Me.txtProviderCityStateZip.Name = "txtProviderCityStateZip"
    Me.txtProviderCityStateZip.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
    Me.txtProviderCityStateZip.Tag = ""
    Me.txtProviderCityStateZip.Text = "=FixCityStateZip([City],[State],[ZipCode])"
    Me.txtProviderCityStateZip.Top = 1.916667!
    Me.txtProviderCityStateZip.Width = 3.125!
    '
    'txtSchoolName
    '
    Me.txtSchoolName.DataField = "SchoolName"
    Me.txtSchoolName.Height = 0.1666667!
    Me.txtSchoolName.Left = 4.645139!
    Me.txtSchoolName.Name = "txtSchoolName"
    Me.txtSchoolName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
  "ign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
    Me.txtSchoolName.Tag = ""
    Me.txtSchoolName.Text = "SchoolName"
    Me.txtSchoolName.Top = 1.416667!
    Me.txtSchoolName.Width = 2.104167!
    '
    'Label89
    '
    Me.Label89.Height = 0.1666667!
    Me.Label89.HyperLink = Nothing
    Me.Label89.Left = 3.645833!
    Me.Label89.Name = "Label89"
    Me.Label89.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label89.Tag = ""
    Me.Label89.Text = "School Name:"
    Me.Label89.Top = 1.416667!
    Me.Label89.Width = 0.9583333!
    '
    'txtSchoolTrack
    '
    Me.txtSchoolTrack.DataField = "SchoolTrack"
    Me.txtSchoolTrack.Height = 0.1666667!
    Me.txtSchoolTrack.Left = 4.645139!
    Me.txtSchoolTrack.Name = "txtSchoolTrack"
    Me.txtSchoolTrack.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
  "ign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
    Me.txtSchoolTrack.Tag = ""
    Me.txtSchoolTrack.Text = "SchoolTrack"
    Me.txtSchoolTrack.Top = 1.625!
    Me.txtSchoolTrack.Width = 2.104167!
    '
    'Label91
    '
    Me.Label91.Height = 0.1666667!
    Me.Label91.HyperLink = Nothing
    Me.Label91.Left = 3.645833!
    Me.Label91.Name = "Label91"
    Me.Label91.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label91.Tag = ""
    Me.Label91.Text = "School Track:"
    Me.Label91.Top = 1.625!
    Me.Label91.Width = 0.9583333!
    '
    'Label94
    '
    Me.Label94.Height = 0.1666667!
    Me.Label94.HyperLink = Nothing
    Me.Label94.Left = 3.645833!
    Me.Label94.Name = "Label94"
    Me.Label94.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label94.Tag = ""
    Me.Label94.Text = "CID:"
    Me.Label94.Top = 0.5833333!
    Me.Label94.Width = 0.29375!
    '
    'txtProviderType
    '
    Me.txtProviderType.DataField = "ProviderType"
    Me.txtProviderType.Height = 0.1666667!
    Me.txtProviderType.Left = 4.645833!
    Me.txtProviderType.Name = "txtProviderType"
    Me.txtProviderType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
  "lign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
    Me.txtProviderType.Tag = ""
    Me.txtProviderType.Text = "ProviderType"
    Me.txtProviderType.Top = 2.041667!
    Me.txtProviderType.Width = 3.354167!
    '
    'txtStartDate
    '
    Me.txtStartDate.DataField = "StartDate"
    Me.txtStartDate.Height = 0.1666667!
    Me.txtStartDate.Left = 0!
    Me.txtStartDate.Name = "txtStartDate"
    Me.txtStartDate.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-ali" &
  "gn: left"
    Me.txtStartDate.Tag = ""
    Me.txtStartDate.Text = "StartDate"
    Me.txtStartDate.Top = 0.375!
    Me.txtStartDate.Visible = False
    Me.txtStartDate.Width = 0.2916667!
    '
    'txtStopDate
    '
    Me.txtStopDate.DataField = "StopDate"
    Me.txtStopDate.Height = 0.1666667!
    Me.txtStopDate.Left = 0!
    Me.txtStopDate.Name = "txtStopDate"
    Me.txtStopDate.Style = "background-color: Aqua; color: Black; font-size: 8pt; font-weight: bold; text-ali" &
  "gn: left"
    Me.txtStopDate.Tag = ""
    Me.txtStopDate.Text = "StopDate"
    Me.txtStopDate.Top = 0.5208333!
    Me.txtStopDate.Visible = False
    Me.txtStopDate.Width = 0.2916667!

  End Sub

End Class
