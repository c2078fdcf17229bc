Imports System.ComponentModel
Imports GrapeCity.ActiveReports

Partial Public Class CD9400Report
    Inherits SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CD9400Report))
        Me.Box941.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        '
        'Box941
        '
        Me.Box941.Tag = ""
        Me.Box941.Top = 0.0!
        Me.Box941.Width = 0.125!
        '
        'Label1151
        '
        Me.Label1151.Height = 0.25!
        Me.Label1151.HyperLink = Nothing
        Me.Label1151.Left = 16.33333!
        Me.Label1151.Name = "Label1151"
        Me.Label1151.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label1151.Tag = ""
        Me.Label1151.Text = "Amount" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Received"
        Me.Label1151.Top = 0.5833333!
        Me.Label1151.Width = 0.4583333!
        '
        'Label1145
        '
        Me.Label1145.Height = 0.375!
        Me.Label1145.HyperLink = Nothing
        Me.Label1145.Left = 15.58333!
        Me.Label1145.Name = "Label1145"
        Me.Label1145.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label1145.Tag = ""
        Me.Label1145.Text = "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
        Me.Label1145.Top = 0.4583333!
        Me.Label1145.Width = 0.125!
        '
        'Label1146
        '
        Me.Label1146.Height = 0.375!
        Me.Label1146.HyperLink = Nothing
        Me.Label1146.Left = 15.70833!
        Me.Label1146.Name = "Label1146"
        Me.Label1146.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label1146.Tag = ""
        Me.Label1146.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e"
        Me.Label1146.Top = 0.4583333!
        Me.Label1146.Width = 0.125!
        '
        'Label1147
        '
        Me.Label1147.Height = 0.375!
        Me.Label1147.HyperLink = Nothing
        Me.Label1147.Left = 15.83333!
        Me.Label1147.Name = "Label1147"
        Me.Label1147.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label1147.Tag = ""
        Me.Label1147.Text = "W" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d"
        Me.Label1147.Top = 0.4583333!
        Me.Label1147.Width = 0.125!
        '
        'Label1148
        '
        Me.Label1148.Height = 0.375!
        Me.Label1148.HyperLink = Nothing
        Me.Label1148.Left = 15.95833!
        Me.Label1148.Name = "Label1148"
        Me.Label1148.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label1148.Tag = ""
        Me.Label1148.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "h" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u"
        Me.Label1148.Top = 0.4583333!
        Me.Label1148.Width = 0.125!
        '
        'Label1149
        '
        Me.Label1149.Height = 0.375!
        Me.Label1149.HyperLink = Nothing
        Me.Label1149.Left = 16.08333!
        Me.Label1149.Name = "Label1149"
        Me.Label1149.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label1149.Tag = ""
        Me.Label1149.Text = "F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i"
        Me.Label1149.Top = 0.4583333!
        Me.Label1149.Width = 0.125!
        '
        'Label1150
        '
        Me.Label1150.Height = 0.375!
        Me.Label1150.HyperLink = Nothing
        Me.Label1150.Left = 16.20833!
        Me.Label1150.Name = "Label1150"
        Me.Label1150.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label1150.Tag = ""
        Me.Label1150.Text = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "t"
        Me.Label1150.Top = 0.4583333!
        Me.Label1150.Width = 0.125!
        '
        'Text1212
        '
        Me.Text1212.DataField = "Day42"
        Me.Text1212.Height = 0.4479167!
        Me.Text1212.Left = 16.20833!
        Me.Text1212.Name = "Text1212"
        Me.Text1212.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text1212.Tag = ""
        Me.Text1212.Text = "Day42"
        Me.Text1212.Top = 0.0!
        Me.Text1212.Width = 0.125!
        '
        'Text1211
        '
        Me.Text1211.DataField = "Day41"
        Me.Text1211.Height = 0.4479167!
        Me.Text1211.Left = 16.08333!
        Me.Text1211.Name = "Text1211"
        Me.Text1211.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text1211.Tag = ""
        Me.Text1211.Text = "Day41"
        Me.Text1211.Top = 0.0!
        Me.Text1211.Width = 0.125!
        '
        'Text1210
        '
        Me.Text1210.DataField = "Day40"
        Me.Text1210.Height = 0.4479167!
        Me.Text1210.Left = 15.95833!
        Me.Text1210.Name = "Text1210"
        Me.Text1210.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text1210.Tag = ""
        Me.Text1210.Text = "Day40"
        Me.Text1210.Top = 0.0!
        Me.Text1210.Width = 0.125!
        '
        'Text1209
        '
        Me.Text1209.DataField = "Day39"
        Me.Text1209.Height = 0.4479167!
        Me.Text1209.Left = 15.83333!
        Me.Text1209.Name = "Text1209"
        Me.Text1209.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text1209.Tag = ""
        Me.Text1209.Text = "Day39"
        Me.Text1209.Top = 0.0!
        Me.Text1209.Width = 0.125!
        '
        'Text1208
        '
        Me.Text1208.DataField = "Day38"
        Me.Text1208.Height = 0.4479167!
        Me.Text1208.Left = 15.70833!
        Me.Text1208.Name = "Text1208"
        Me.Text1208.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text1208.Tag = ""
        Me.Text1208.Text = "Day38"
        Me.Text1208.Top = 0.0!
        Me.Text1208.Width = 0.125!
        '
        'Text1207
        '
        Me.Text1207.DataField = "Day37"
        Me.Text1207.Height = 0.4479167!
        Me.Text1207.Left = 15.58333!
        Me.Text1207.Name = "Text1207"
        Me.Text1207.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text1207.Tag = ""
        Me.Text1207.Text = "Day37"
        Me.Text1207.Top = 0.0!
        Me.Text1207.Width = 0.125!
        '
        'Text1206
        '
        Me.Text1206.DataField = "Day36"
        Me.Text1206.Height = 0.4479167!
        Me.Text1206.Left = 15.45833!
        Me.Text1206.Name = "Text1206"
        Me.Text1206.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Text1206.Tag = ""
        Me.Text1206.Text = "Day36"
        Me.Text1206.Top = 0.0!
        Me.Text1206.Width = 0.125!
        '
        'Box1142
        '
        Me.Box1142.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1142.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1142.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1142.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1142.Height = 0.875!
        Me.Box1142.Left = 16.33333!
        Me.Box1142.Name = "Box1142"
        Me.Box1142.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1142.Tag = ""
        Me.Box1142.Top = 0.0!
        Me.Box1142.Width = 0.4583333!
        '
        'Line1133
        '
        Me.Line1133.Height = 0.0!
        Me.Line1133.Left = 0.0!
        Me.Line1133.LineWeight = 2.0!
        Me.Line1133.Name = "Line1133"
        Me.Line1133.Tag = ""
        Me.Line1133.Top = 0.0!
        Me.Line1133.Width = 20.91667!
        Me.Line1133.X1 = 0.0!
        Me.Line1133.X2 = 20.91667!
        Me.Line1133.Y1 = 0.0!
        Me.Line1133.Y2 = 0.0!
        '
        'Box1141
        '
        Me.Box1141.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1141.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1141.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1141.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1141.Height = 0.875!
        Me.Box1141.Left = 16.20833!
        Me.Box1141.Name = "Box1141"
        Me.Box1141.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1141.Tag = ""
        Me.Box1141.Top = 0.0!
        Me.Box1141.Width = 0.125!
        '
        'Box1140
        '
        Me.Box1140.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1140.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1140.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1140.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1140.Height = 0.875!
        Me.Box1140.Left = 16.08333!
        Me.Box1140.Name = "Box1140"
        Me.Box1140.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1140.Tag = ""
        Me.Box1140.Top = 0.0!
        Me.Box1140.Width = 0.125!
        '
        'Box1139
        '
        Me.Box1139.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1139.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1139.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1139.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1139.Height = 0.875!
        Me.Box1139.Left = 15.95833!
        Me.Box1139.Name = "Box1139"
        Me.Box1139.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1139.Tag = ""
        Me.Box1139.Top = 0.0!
        Me.Box1139.Width = 0.125!
        '
        'Box1138
        '
        Me.Box1138.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1138.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1138.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1138.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1138.Height = 0.875!
        Me.Box1138.Left = 15.83333!
        Me.Box1138.Name = "Box1138"
        Me.Box1138.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1138.Tag = ""
        Me.Box1138.Top = 0.0!
        Me.Box1138.Width = 0.125!
        '
        'Box1137
        '
        Me.Box1137.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1137.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1137.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1137.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1137.Height = 0.875!
        Me.Box1137.Left = 15.70833!
        Me.Box1137.Name = "Box1137"
        Me.Box1137.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1137.Tag = ""
        Me.Box1137.Top = 0.0!
        Me.Box1137.Width = 0.125!
        '
        'Box1136
        '
        Me.Box1136.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1136.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1136.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1136.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1136.Height = 0.875!
        Me.Box1136.Left = 15.58333!
        Me.Box1136.Name = "Box1136"
        Me.Box1136.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1136.Tag = ""
        Me.Box1136.Top = 0.0!
        Me.Box1136.Width = 0.125!
        '
        'Label1144
        '
        Me.Label1144.Height = 0.375!
        Me.Label1144.HyperLink = Nothing
        Me.Label1144.Left = 15.45833!
        Me.Label1144.Name = "Label1144"
        Me.Label1144.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label1144.Tag = ""
        Me.Label1144.Text = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
        Me.Label1144.Top = 0.4583333!
        Me.Label1144.Width = 0.125!
        '
        'Label1152
        '
        Me.Label1152.Height = 0.125!
        Me.Label1152.HyperLink = Nothing
        Me.Label1152.Left = 16.79167!
        Me.Label1152.Name = "Label1152"
        Me.Label1152.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label1152.Tag = ""
        Me.Label1152.Text = "Receipt No. and Date"
        Me.Label1152.Top = 0.7083333!
        Me.Label1152.Width = 1.125!
        '
        'Label934
        '
        Me.Label934.Height = 0.5!
        Me.Label934.HyperLink = Nothing
        Me.Label934.Left = 17.91667!
        Me.Label934.Name = "Label934"
        Me.Label934.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label934.Tag = ""
        Me.Label934.Text = "Days" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enroll- ment"
        Me.Label934.Top = 0.3541667!
        Me.Label934.Width = 0.375!
        '
        'Label935
        '
        Me.Label935.Height = 0.5!
        Me.Label935.HyperLink = Nothing
        Me.Label935.Left = 18.29167!
        Me.Label935.Name = "Label935"
        Me.Label935.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label935.Tag = ""
        Me.Label935.Text = "Day" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of Attend- ance"
        Me.Label935.Top = 0.3541667!
        Me.Label935.Width = 0.375!
        '
        'Label936
        '
        Me.Label936.Height = 0.375!
        Me.Label936.HyperLink = Nothing
        Me.Label936.Left = 18.66667!
        Me.Label936.Name = "Label936"
        Me.Label936.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label936.Tag = ""
        Me.Label936.Text = "Total fees due for month"
        Me.Label936.Top = 0.4583333!
        Me.Label936.Width = 0.4583333!
        '
        'Label937
        '
        Me.Label937.Height = 0.625!
        Me.Label937.HyperLink = Nothing
        Me.Label937.Left = 19.125!
        Me.Label937.Name = "Label937"
        Me.Label937.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label937.Tag = ""
        Me.Label937.Text = "Total fees received this month"
        Me.Label937.Top = 0.2083333!
        Me.Label937.Width = 0.4583333!
        '
        'Label875
        '
        Me.Label875.Height = 0.125!
        Me.Label875.HyperLink = Nothing
        Me.Label875.Left = 19.625!
        Me.Label875.Name = "Label875"
        Me.Label875.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label875.Tag = ""
        Me.Label875.Text = "Remarks"
        Me.Label875.Top = 0.7083333!
        Me.Label875.Width = 1.260417!
        '
        'Box550
        '
        Me.Box550.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box550.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box550.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box550.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box550.Height = 0.875!
        Me.Box550.Left = 0.0!
        Me.Box550.Name = "Box550"
        Me.Box550.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box550.Tag = ""
        Me.Box550.Top = 0.0!
        Me.Box550.Width = 2.083333!
        '
        'Box588
        '
        Me.Box588.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box588.Height = 0.875!
        Me.Box588.Left = 11.41667!
        Me.Box588.Name = "Box588"
        Me.Box588.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box588.Tag = ""
        Me.Box588.Top = 0.0!
        Me.Box588.Width = 0.4583333!
        '
        'Box598
        '
        Me.Box598.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box598.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box598.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box598.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box598.Height = 0.875!
        Me.Box598.Left = 14.33333!
        Me.Box598.Name = "Box598"
        Me.Box598.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box598.Tag = ""
        Me.Box598.Top = 0.0!
        Me.Box598.Width = 1.125!
        '
        'Box599
        '
        Me.Box599.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box599.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box599.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box599.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box599.Height = 0.875!
        Me.Box599.Left = 17.91667!
        Me.Box599.Name = "Box599"
        Me.Box599.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box599.Tag = ""
        Me.Box599.Top = 0.0!
        Me.Box599.Width = 0.375!
        '
        'Box600
        '
        Me.Box600.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box600.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box600.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box600.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box600.Height = 0.875!
        Me.Box600.Left = 18.29167!
        Me.Box600.Name = "Box600"
        Me.Box600.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box600.Tag = ""
        Me.Box600.Top = 0.0!
        Me.Box600.Width = 0.375!
        '
        'Box601
        '
        Me.Box601.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box601.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box601.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box601.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box601.Height = 0.875!
        Me.Box601.Left = 18.66667!
        Me.Box601.Name = "Box601"
        Me.Box601.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box601.Tag = ""
        Me.Box601.Top = 0.0!
        Me.Box601.Width = 0.4583333!
        '
        'Box602
        '
        Me.Box602.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box602.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box602.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box602.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box602.Height = 0.875!
        Me.Box602.Left = 19.125!
        Me.Box602.Name = "Box602"
        Me.Box602.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box602.Tag = ""
        Me.Box602.Top = 0.0!
        Me.Box602.Width = 0.4583333!
        '
        'Box603
        '
        Me.Box603.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box603.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box603.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box603.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box603.Height = 0.875!
        Me.Box603.Left = 19.58333!
        Me.Box603.Name = "Box603"
        Me.Box603.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box603.Tag = ""
        Me.Box603.Top = 0.0!
        Me.Box603.Width = 1.333333!
        '
        'Label605
        '
        Me.Label605.Height = 0.15625!
        Me.Label605.HyperLink = Nothing
        Me.Label605.Left = 0.04166667!
        Me.Label605.Name = "Label605"
        Me.Label605.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label605.Tag = ""
        Me.Label605.Text = "Name of enrollee"
        Me.Label605.Top = 0.6666667!
        Me.Label605.Width = 2.0!
        '
        'Box939
        '
        Me.Box939.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box939.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box939.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box939.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box939.Height = 0.875!
        Me.Box939.Left = 8.666667!
        Me.Box939.Name = "Box939"
        Me.Box939.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box939.Tag = ""
        Me.Box939.Top = 0.0!
        Me.Box939.Width = 0.4583333!
        '
        'Box940
        '
        Me.Box940.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box940.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box940.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box940.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box940.Height = 0.875!
        Me.Box940.Left = 9.125!
        Me.Box940.Name = "Box940"
        Me.Box940.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box940.Tag = ""
        Me.Box940.Top = 0.0!
        Me.Box940.Width = 1.125!
        '
        'Box1047
        '
        Me.Box1047.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1047.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1047.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1047.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1047.Height = 0.875!
        Me.Box1047.Left = 2.083333!
        Me.Box1047.Name = "Box1047"
        Me.Box1047.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1047.Tag = ""
        Me.Box1047.Top = 0.0!
        Me.Box1047.Width = 0.3333333!
        '
        'Box1143
        '
        Me.Box1143.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1143.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1143.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1143.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1143.Height = 0.875!
        Me.Box1143.Left = 16.79167!
        Me.Box1143.Name = "Box1143"
        Me.Box1143.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1143.Tag = ""
        Me.Box1143.Top = 0.0!
        Me.Box1143.Width = 1.125!
        '
        'Box1135
        '
        Me.Box1135.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1135.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1135.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1135.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1135.Height = 0.875!
        Me.Box1135.Left = 15.45833!
        Me.Box1135.Name = "Box1135"
        Me.Box1135.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1135.Tag = ""
        Me.Box1135.Top = 0.0!
        Me.Box1135.Width = 0.125!
        '
        'Box597
        '
        Me.Box597.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box597.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box597.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box597.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box597.Height = 0.875!
        Me.Box597.Left = 13.875!
        Me.Box597.Name = "Box597"
        Me.Box597.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box597.Tag = ""
        Me.Box597.Top = 0.0!
        Me.Box597.Width = 0.4583333!
        '
        'Box589
        '
        Me.Box589.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box589.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box589.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box589.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box589.Height = 0.875!
        Me.Box589.Left = 11.875!
        Me.Box589.Name = "Box589"
        Me.Box589.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box589.Tag = ""
        Me.Box589.Top = 0.0!
        Me.Box589.Width = 1.125!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCount, Me.txtChildName, Me.txtAmountReceived4, Me.txtReceiptNumberAndDate4, Me.txtSunday5, Me.txtMonday5, Me.txtTuesday5, Me.txtWednesday5, Me.txtThursday5, Me.txtFriday5, Me.txtSaturday5, Me.txtAmountReceived5, Me.txtReceiptNumberAndDate5, Me.txtDaysOfEnrollment, Me.txtDaysOfAttendance, Me.txtTotalFeesDue, Me.txtTotalFeesReceived, Me.txtRemarks, Me.txtAmountReceived3, Me.txtReceiptNumberAndDate3, Me.txtSunday4, Me.txtMonday4, Me.txtTuesday4, Me.txtWednesday4, Me.txtThursday4, Me.txtFriday4, Me.txtSaturday4, Me.txtAmountReceived2, Me.txtReceiptNumberAndDate2, Me.txtSunday3, Me.txtMonday3, Me.txtTuesday3, Me.txtWednesday3, Me.txtThursday3, Me.txtFriday3, Me.txtSaturday3, Me.txtAmountReceived1, Me.txtReceiptNumberAndDate1, Me.txtSunday2, Me.txtMonday2, Me.txtTuesday2, Me.txtWednesday2, Me.txtThursday2, Me.txtFriday2, Me.txtSaturday2, Me.txtGroupDesignation, Me.txtDailyFee, Me.txtSunday1, Me.txtMonday1, Me.txtTuesday1, Me.txtWednesday1, Me.txtThursday1, Me.txtFriday1, Me.txtSaturday1, Me.txtSunday6, Me.txtMonday6, Me.txtTuesday6, Me.txtWednesday6, Me.txtThursday6, Me.txtFriday6, Me.txtSaturday6, Me.txtAmountReceived6, Me.txtReceiptNumberAndDate6})
        Me.Detail.Height = 0.1770834!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtCount
        '
        Me.txtCount.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCount.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCount.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCount.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCount.DataField = "ChildID"
        Me.txtCount.DistinctField = "ChildID"
        Me.txtCount.Height = 0.1666667!
        Me.txtCount.Left = 1.833333!
        Me.txtCount.Name = "txtCount"
        Me.txtCount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtCount.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtCount.SummaryGroup = "GroupDesignationHeader"
        Me.txtCount.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCount.SummaryType = CType(3, GrapeCity.ActiveReports.SectionReportModel.SummaryType)
        Me.txtCount.Tag = ""
        Me.txtCount.Text = "=1"
        Me.txtCount.Top = 0.0!
        Me.txtCount.Width = 0.25!
        '
        'txtChildName
        '
        Me.txtChildName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0.0!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 1.833333!
        '
        'txtAmountReceived4
        '
        Me.txtAmountReceived4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAmountReceived4.DataField = "AmountReceived4"
        Me.txtAmountReceived4.Height = 0.1666667!
        Me.txtAmountReceived4.Left = 11.41667!
        Me.txtAmountReceived4.Name = "txtAmountReceived4"
        Me.txtAmountReceived4.OutputFormat = resources.GetString("txtAmountReceived4.OutputFormat")
        Me.txtAmountReceived4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtAmountReceived4.Tag = ""
        Me.txtAmountReceived4.Text = "AmountReceived4"
        Me.txtAmountReceived4.Top = 0.0!
        Me.txtAmountReceived4.Width = 0.4583333!
        '
        'txtReceiptNumberAndDate4
        '
        Me.txtReceiptNumberAndDate4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtReceiptNumberAndDate4.DataField = "ReceiptNumberAndDate4"
        Me.txtReceiptNumberAndDate4.Height = 0.1666667!
        Me.txtReceiptNumberAndDate4.Left = 11.875!
        Me.txtReceiptNumberAndDate4.Name = "txtReceiptNumberAndDate4"
        Me.txtReceiptNumberAndDate4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtReceiptNumberAndDate4.Tag = ""
        Me.txtReceiptNumberAndDate4.Text = "ReceiptNumberAndDate4"
        Me.txtReceiptNumberAndDate4.Top = 0.0!
        Me.txtReceiptNumberAndDate4.Width = 1.125!
        '
        'txtSunday5
        '
        Me.txtSunday5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSunday5.DataField = "Sunday5"
        Me.txtSunday5.Height = 0.1666667!
        Me.txtSunday5.Left = 13.0!
        Me.txtSunday5.Name = "txtSunday5"
        Me.txtSunday5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtSunday5.Tag = ""
        Me.txtSunday5.Text = "Sunday5"
        Me.txtSunday5.Top = 0.0!
        Me.txtSunday5.Width = 0.125!
        '
        'txtMonday5
        '
        Me.txtMonday5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMonday5.DataField = "Monday5"
    End Sub

End Class
