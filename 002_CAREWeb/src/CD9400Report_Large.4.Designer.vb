Partial Public Class CD9400Report_Large
  Inherits GrapeCity.ActiveReports.SectionReport
  
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart3()
    Me.Text1201.Left = 6.125!
    Me.Text1201.Name = "Text1201"
    Me.Text1201.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1201.Tag = ""
    Me.Text1201.Text = "Day15"
    Me.Text1201.Top = 0!
    Me.Text1201.Width = 0.125!
    '
    'Text1202
    '
    Me.Text1202.DataField = "Day16"
    Me.Text1202.Height = 0.4576389!
    Me.Text1202.Left = 6.25!
    Me.Text1202.Name = "Text1202"
    Me.Text1202.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1202.Tag = ""
    Me.Text1202.Text = "Day16"
    Me.Text1202.Top = 0!
    Me.Text1202.Width = 0.125!
    '
    'Text1203
    '
    Me.Text1203.DataField = "Day17"
    Me.Text1203.Height = 0.4576389!
    Me.Text1203.Left = 6.375!
    Me.Text1203.Name = "Text1203"
    Me.Text1203.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1203.Tag = ""
    Me.Text1203.Text = "Day17"
    Me.Text1203.Top = 0!
    Me.Text1203.Width = 0.125!
    '
    'Text1204
    '
    Me.Text1204.DataField = "Day18"
    Me.Text1204.Height = 0.4576389!
    Me.Text1204.Left = 6.5!
    Me.Text1204.Name = "Text1204"
    Me.Text1204.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1204.Tag = ""
    Me.Text1204.Text = "Day18"
    Me.Text1204.Top = 0!
    Me.Text1204.Width = 0.125!
    '
    'Text1205
    '
    Me.Text1205.DataField = "Day19"
    Me.Text1205.Height = 0.4576389!
    Me.Text1205.Left = 6.625!
    Me.Text1205.Name = "Text1205"
    Me.Text1205.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1205.Tag = ""
    Me.Text1205.Text = "Day19"
    Me.Text1205.Top = 0!
    Me.Text1205.Width = 0.125!
    '
    'Text1206
    '
    Me.Text1206.DataField = "Day20"
    Me.Text1206.Height = 0.4576389!
    Me.Text1206.Left = 6.75!
    Me.Text1206.Name = "Text1206"
    Me.Text1206.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1206.Tag = ""
    Me.Text1206.Text = "Day20"
    Me.Text1206.Top = 0!
    Me.Text1206.Width = 0.125!
    '
    'Text1207
    '
    Me.Text1207.DataField = "Day21"
    Me.Text1207.Height = 0.4576389!
    Me.Text1207.Left = 6.875!
    Me.Text1207.Name = "Text1207"
    Me.Text1207.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1207.Tag = ""
    Me.Text1207.Text = "Day21"
    Me.Text1207.Top = 0!
    Me.Text1207.Width = 0.125!
    '
    'Box978
    '
    Me.Box978.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box978.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box978.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box978.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box978.Height = 0.875!
    Me.Box978.Left = 6.25!
    Me.Box978.Name = "Box978"
    Me.Box978.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box978.Tag = ""
    Me.Box978.Top = 0!
    Me.Box978.Width = 0.125!
    '
    'Box977
    '
    Me.Box977.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box977.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box977.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box977.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box977.Height = 0.875!
    Me.Box977.Left = 6.125!
    Me.Box977.Name = "Box977"
    Me.Box977.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box977.Tag = ""
    Me.Box977.Top = 0!
    Me.Box977.Width = 0.125!
    '
    'Box979
    '
    Me.Box979.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box979.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box979.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box979.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box979.Height = 0.875!
    Me.Box979.Left = 6.375!
    Me.Box979.Name = "Box979"
    Me.Box979.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box979.Tag = ""
    Me.Box979.Top = 0!
    Me.Box979.Width = 0.125!
    '
    'Box980
    '
    Me.Box980.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box980.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box980.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box980.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box980.Height = 0.875!
    Me.Box980.Left = 6.5!
    Me.Box980.Name = "Box980"
    Me.Box980.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box980.Tag = ""
    Me.Box980.Top = 0!
    Me.Box980.Width = 0.125!
    '
    'Box981
    '
    Me.Box981.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box981.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box981.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box981.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box981.Height = 0.875!
    Me.Box981.Left = 6.625!
    Me.Box981.Name = "Box981"
    Me.Box981.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box981.Tag = ""
    Me.Box981.Top = 0!
    Me.Box981.Width = 0.125!
    '
    'Box982
    '
    Me.Box982.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box982.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box982.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box982.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box982.Height = 0.875!
    Me.Box982.Left = 6.75!
    Me.Box982.Name = "Box982"
    Me.Box982.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box982.Tag = ""
    Me.Box982.Top = 0!
    Me.Box982.Width = 0.125!
    '
    'Box983
    '
    Me.Box983.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box983.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box983.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box983.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box983.Height = 0.875!
    Me.Box983.Left = 6.875!
    Me.Box983.Name = "Box983"
    Me.Box983.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box983.Tag = ""
    Me.Box983.Top = 0!
    Me.Box983.Width = 0.125!
    '
    'Label948
    '
    Me.Label948.Height = 0.375!
    Me.Label948.HyperLink = Nothing
    Me.Label948.Left = 8.083333!
    Me.Label948.Name = "Label948"
    Me.Label948.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.Label948.Tag = ""
    Me.Label948.Text = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
    Me.Label948.Top = 0.4583333!
    Me.Label948.Width = 0.125!
    '
    'Label949
    '
    Me.Label949.Height = 0.375!
    Me.Label949.HyperLink = Nothing
    Me.Label949.Left = 8.208333!
    Me.Label949.Name = "Label949"
    Me.Label949.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.Label949.Tag = ""
    Me.Label949.Text = "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
    Me.Label949.Top = 0.4583333!
    Me.Label949.Width = 0.125!
    '
    'Label950
    '
    Me.Label950.Height = 0.375!
    Me.Label950.HyperLink = Nothing
    Me.Label950.Left = 8.333333!
    Me.Label950.Name = "Label950"
    Me.Label950.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.Label950.Tag = ""
    Me.Label950.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e"
    Me.Label950.Top = 0.4583333!
    Me.Label950.Width = 0.125!
    '
    'Label951
    '
    Me.Label951.Height = 0.375!
    Me.Label951.HyperLink = Nothing
    Me.Label951.Left = 8.458333!
    Me.Label951.Name = "Label951"
    Me.Label951.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.Label951.Tag = ""
    Me.Label951.Text = "W" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d"
    Me.Label951.Top = 0.4583333!
    Me.Label951.Width = 0.125!
    '
    'Label952
    '
    Me.Label952.Height = 0.375!
    Me.Label952.HyperLink = Nothing
    Me.Label952.Left = 8.583333!
    Me.Label952.Name = "Label952"
    Me.Label952.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.Label952.Tag = ""
    Me.Label952.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "h" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u"
    Me.Label952.Top = 0.4583333!
    Me.Label952.Width = 0.125!
    '
    'Label953
    '
    Me.Label953.Height = 0.375!
    Me.Label953.HyperLink = Nothing
    Me.Label953.Left = 8.708333!
    Me.Label953.Name = "Label953"
    Me.Label953.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.Label953.Tag = ""
    Me.Label953.Text = "F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i"
    Me.Label953.Top = 0.4583333!
    Me.Label953.Width = 0.125!
    '
    'Label954
    '
    Me.Label954.Height = 0.375!
    Me.Label954.HyperLink = Nothing
    Me.Label954.Left = 8.833333!
    Me.Label954.Name = "Label954"
    Me.Label954.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.Label954.Tag = ""
    Me.Label954.Text = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "t"
    Me.Label954.Top = 0.4583333!
    Me.Label954.Width = 0.125!
    '
    'Text1208
    '
    Me.Text1208.DataField = "Day22"
    Me.Text1208.Height = 0.4576389!
    Me.Text1208.Left = 8.083333!
    Me.Text1208.Name = "Text1208"
    Me.Text1208.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1208.Tag = ""
    Me.Text1208.Text = "Day22"
    Me.Text1208.Top = 0!
    Me.Text1208.Width = 0.125!
    '
    'Text1209
    '
    Me.Text1209.DataField = "Day23"
    Me.Text1209.Height = 0.4576389!
    Me.Text1209.Left = 8.208333!
    Me.Text1209.Name = "Text1209"
    Me.Text1209.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1209.Tag = ""
    Me.Text1209.Text = "Day23"
    Me.Text1209.Top = 0!
    Me.Text1209.Width = 0.125!
    '
    'Text1210
    '
    Me.Text1210.DataField = "Day24"
    Me.Text1210.Height = 0.4576389!
    Me.Text1210.Left = 8.333333!
    Me.Text1210.Name = "Text1210"
    Me.Text1210.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1210.Tag = ""
    Me.Text1210.Text = "Day24"
    Me.Text1210.Top = 0!
    Me.Text1210.Width = 0.125!
    '
    'Text1211
    '
    Me.Text1211.DataField = "Day25"
    Me.Text1211.Height = 0.4576389!
    Me.Text1211.Left = 8.458333!
    Me.Text1211.Name = "Text1211"
    Me.Text1211.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1211.Tag = ""
    Me.Text1211.Text = "Day25"
    Me.Text1211.Top = 0!
    Me.Text1211.Width = 0.125!
    '
    'Text1212
    '
    Me.Text1212.DataField = "Day26"
    Me.Text1212.Height = 0.4576389!
    Me.Text1212.Left = 8.583333!
    Me.Text1212.Name = "Text1212"
    Me.Text1212.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1212.Tag = ""
    Me.Text1212.Text = "Day26"
    Me.Text1212.Top = 0!
    Me.Text1212.Width = 0.125!
    '
    'Text1213
    '
    Me.Text1213.DataField = "Day27"
    Me.Text1213.Height = 0.4576389!
    Me.Text1213.Left = 8.708333!
    Me.Text1213.Name = "Text1213"
    Me.Text1213.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1213.Tag = ""
    Me.Text1213.Text = "Day27"
    Me.Text1213.Top = 0!
    Me.Text1213.Width = 0.125!
    '
    'Text1214
    '
    Me.Text1214.DataField = "Day28"
    Me.Text1214.Height = 0.4576389!
    Me.Text1214.Left = 8.833333!
    Me.Text1214.Name = "Text1214"
    Me.Text1214.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1214.Tag = ""
    Me.Text1214.Text = "Day28"
    Me.Text1214.Top = 0!
    Me.Text1214.Width = 0.125!
    '
    'Label930
    '
    Me.Label930.Height = 0.25!
    Me.Label930.HyperLink = Nothing
    Me.Label930.Left = 8.958333!
    Me.Label930.Name = "Label930"
    Me.Label930.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.Label930.Tag = ""
    Me.Label930.Text = "Amount Rcvd"
    Me.Label930.Top = 0.5833333!
    Me.Label930.Width = 0.375!
    '
    'Label956
    '
    Me.Label956.Height = 0.25!
    Me.Label956.HyperLink = Nothing
    Me.Label956.Left = 7.375!
    Me.Label956.Name = "Label956"
    Me.Label956.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.Label956.Tag = ""
    Me.Label956.Text = "Receipt No. and Date"
    Me.Label956.Top = 0.5833333!
    Me.Label956.Width = 0.7083333!
    '
    'Box588
    '
    Me.Box588.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box588.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box588.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box588.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box588.Height = 0.875!
    Me.Box588.Left = 8.958333!
    Me.Box588.Name = "Box588"
    Me.Box588.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box588.Tag = ""
    Me.Box588.Top = 0!
    Me.Box588.Width = 0.375!
    '
    'Box941
    '
    Me.Box941.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box941.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box941.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box941.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box941.Height = 0.875!
    Me.Box941.Left = 8.083333!
    Me.Box941.Name = "Box941"
    Me.Box941.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box941.Tag = ""
    Me.Box941.Top = 0!
    Me.Box941.Width = 0.125!
    '
    'Box942
    '
    Me.Box942.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box942.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box942.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box942.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box942.Height = 0.875!
    Me.Box942.Left = 8.208333!
    Me.Box942.Name = "Box942"
    Me.Box942.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box942.Tag = ""
    Me.Box942.Top = 0!
    Me.Box942.Width = 0.125!
    '
    'Box943
    '
    Me.Box943.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box943.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box943.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box943.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box943.Height = 0.875!
    Me.Box943.Left = 8.333333!
    Me.Box943.Name = "Box943"
    Me.Box943.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box943.Tag = ""
    Me.Box943.Top = 0!
    Me.Box943.Width = 0.125!
    '
    'Box944
    '
    Me.Box944.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box944.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box944.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box944.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box944.Height = 0.875!
    Me.Box944.Left = 8.458333!
    Me.Box944.Name = "Box944"
    Me.Box944.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box944.Tag = ""
    Me.Box944.Top = 0!
    Me.Box944.Width = 0.125!
    '
    'Box945
    '
    Me.Box945.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box945.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box945.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box945.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box945.Height = 0.875!
    Me.Box945.Left = 8.583333!
    Me.Box945.Name = "Box945"
    Me.Box945.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box945.Tag = ""
    Me.Box945.Top = 0!
    Me.Box945.Width = 0.125!
    '
    'Box946
    '
    Me.Box946.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box946.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box946.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box946.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box946.Height = 0.875!
    Me.Box946.Left = 8.708333!
    Me.Box946.Name = "Box946"
    Me.Box946.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box946.Tag = ""
    Me.Box946.Top = 0!
    Me.Box946.Width = 0.125!
    '
    'Box947
    '
    Me.Box947.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box947.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box947.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box947.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box947.Height = 0.875!
    Me.Box947.Left = 8.833333!
    Me.Box947.Name = "Box947"
    Me.Box947.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box947.Tag = ""
    Me.Box947.Top = 0!
    Me.Box947.Width = 0.125!
    '
    'Label932
    '
    Me.Label932.Height = 0.25!
    Me.Label932.HyperLink = Nothing
    Me.Label932.Left = 10.91667!
    Me.Label932.Name = "Label932"
    Me.Label932.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.Label932.Tag = ""
    Me.Label932.Text = "Amount" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rcvd"
    Me.Label932.Top = 0.5833333!
    Me.Label932.Width = 0.375!
    '
    'Label917
    '
    Me.Label917.Height = 0.375!
    Me.Label917.HyperLink = Nothing
    Me.Label917.Left = 10.04167!
    Me.Label917.Name = "Label917"
    Me.Label917.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.Label917.Tag = ""
    Me.Label917.Text = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
    Me.Label917.Top = 0.4583333!
    Me.Label917.Width = 0.125!
    '
    'Label931
    '
    Me.Label931.Height = 0.25!
    Me.Label931.HyperLink = Nothing
    Me.Label931.Left = 9.333333!
    Me.Label931.Name = "Label931"
    Me.Label931.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.Label931.Tag = ""
    Me.Label931.Text = "Receipt No. and Date"
    Me.Label931.Top = 0.5833333!
    Me.Label931.Width = 0.7083333!
    '
    'Label918
    '
    Me.Label918.Height = 0.375!
    Me.Label918.HyperLink = Nothing
    Me.Label918.Left = 10.16667!
    Me.Label918.Name = "Label918"
    Me.Label918.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.Label918.Tag = ""
    Me.Label918.Text = "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
    Me.Label918.Top = 0.4583333!
    Me.Label918.Width = 0.125!
    '
    'Label919
    '
    Me.Label919.Height = 0.375!
    Me.Label919.HyperLink = Nothing
    Me.Label919.Left = 10.29167!
    Me.Label919.Name = "Label919"
    Me.Label919.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.Label919.Tag = ""
    Me.Label919.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e"
    Me.Label919.Top = 0.4583333!
    Me.Label919.Width = 0.125!
    '
    'Label920
    '
    Me.Label920.Height = 0.375!
    Me.Label920.HyperLink = Nothing
    Me.Label920.Left = 10.41667!
    Me.Label920.Name = "Label920"
    Me.Label920.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.Label920.Tag = ""
    Me.Label920.Text = "W" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d"
    Me.Label920.Top = 0.4583333!
    Me.Label920.Width = 0.125!
    '
    'Label921
    '
    Me.Label921.Height = 0.375!
    Me.Label921.HyperLink = Nothing
    Me.Label921.Left = 10.54167!
    Me.Label921.Name = "Label921"
    Me.Label921.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.Label921.Tag = ""
    Me.Label921.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "h" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u"
    Me.Label921.Top = 0.4583333!
    Me.Label921.Width = 0.125!
    '
    'Label922
    '
    Me.Label922.Height = 0.375!
    Me.Label922.HyperLink = Nothing
    Me.Label922.Left = 10.66667!
    Me.Label922.Name = "Label922"
    Me.Label922.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.Label922.Tag = ""
    Me.Label922.Text = "F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i"
    Me.Label922.Top = 0.4583333!
    Me.Label922.Width = 0.125!
    '
    'Label923
    '
    Me.Label923.Height = 0.375!
    Me.Label923.HyperLink = Nothing
    Me.Label923.Left = 10.79167!
    Me.Label923.Name = "Label923"
    Me.Label923.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
    Me.Label923.Tag = ""
    Me.Label923.Text = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "t"
    Me.Label923.Top = 0.4583333!
    Me.Label923.Width = 0.125!
    '
    'Text1215
    '
    Me.Text1215.DataField = "Day29"
    Me.Text1215.Height = 0.4576389!
    Me.Text1215.Left = 10.04167!
    Me.Text1215.Name = "Text1215"
    Me.Text1215.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1215.Tag = ""
    Me.Text1215.Text = "Day29"
    Me.Text1215.Top = 0!
    Me.Text1215.Width = 0.125!
    '
    'Text1216
    '
    Me.Text1216.DataField = "Day30"
    Me.Text1216.Height = 0.4576389!
    Me.Text1216.Left = 10.16667!
    Me.Text1216.Name = "Text1216"
    Me.Text1216.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1216.Tag = ""
    Me.Text1216.Text = "Day30"
    Me.Text1216.Top = 0!
    Me.Text1216.Width = 0.125!
    '
    'Text1217
    '
    Me.Text1217.DataField = "Day31"
    Me.Text1217.Height = 0.4576389!
    Me.Text1217.Left = 10.29167!
    Me.Text1217.Name = "Text1217"
    Me.Text1217.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1217.Tag = ""
    Me.Text1217.Text = "Day31"
    Me.Text1217.Top = 0!
    Me.Text1217.Width = 0.125!
    '
    'Text1218
    '
    Me.Text1218.DataField = "Day32"
    Me.Text1218.Height = 0.4576389!
    Me.Text1218.Left = 10.41667!
    Me.Text1218.Name = "Text1218"
    Me.Text1218.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1218.Tag = ""
    Me.Text1218.Text = "Day32"
    Me.Text1218.Top = 0!
    Me.Text1218.Width = 0.125!
    '
    'Text1219
    '
    Me.Text1219.DataField = "Day33"
    Me.Text1219.Height = 0.4576389!
    Me.Text1219.Left = 10.54167!
    Me.Text1219.Name = "Text1219"
    Me.Text1219.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1219.Tag = ""
    Me.Text1219.Text = "Day33"
    Me.Text1219.Top = 0!
    Me.Text1219.Width = 0.125!
    '
    'Text1220
    '
    Me.Text1220.DataField = "Day34"
    Me.Text1220.Height = 0.4576389!
    Me.Text1220.Left = 10.66667!
    Me.Text1220.Name = "Text1220"
    Me.Text1220.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1220.Tag = ""
    Me.Text1220.Text = "Day34"
    Me.Text1220.Top = 0!
    Me.Text1220.Width = 0.125!
    '
    'Text1221
    '
    Me.Text1221.DataField = "Day35"
    Me.Text1221.Height = 0.4576389!
    Me.Text1221.Left = 10.79167!
    Me.Text1221.Name = "Text1221"
    Me.Text1221.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
    Me.Text1221.Tag = ""
    Me.Text1221.Text = "Day35"
    Me.Text1221.Top = 0!
    Me.Text1221.Width = 0.125!
    '
    'Box590
    '
    Me.Box590.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box590.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box590.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box590.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box590.Height = 0.875!
    Me.Box590.Left = 10.04167!
    Me.Box590.Name = "Box590"
    Me.Box590.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box590.Tag = ""
    Me.Box590.Top = 0!
    Me.Box590.Width = 0.125!
    '
    'Box591
    '
    Me.Box591.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box591.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box591.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box591.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box591.Height = 0.875!
    Me.Box591.Left = 10.16667!
    Me.Box591.Name = "Box591"
    Me.Box591.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box591.Tag = ""
    Me.Box591.Top = 0!
    Me.Box591.Width = 0.125!
    '
    'Box592
    '
    Me.Box592.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box592.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box592.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box592.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box592.Height = 0.875!
    Me.Box592.Left = 10.29167!
    Me.Box592.Name = "Box592"
    Me.Box592.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box592.Tag = ""
    Me.Box592.Top = 0!
    Me.Box592.Width = 0.125!
    '
    'Box593
    '
    Me.Box593.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box593.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box593.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box593.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box593.Height = 0.875!
    Me.Box593.Left = 10.41667!
    Me.Box593.Name = "Box593"
    Me.Box593.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box593.Tag = ""
    Me.Box593.Top = 0!
    Me.Box593.Width = 0.125!
    '
    'Box594
    '
    Me.Box594.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box594.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box594.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box594.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box594.Height = 0.875!
    Me.Box594.Left = 10.54167!
    Me.Box594.Name = "Box594"
    Me.Box594.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
    Me.Box594.Tag = ""
    Me.Box594.Top = 0!
    Me.Box594.Width = 0.125!
    '
    'Box595
    '
    Me.Box595.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
  End Sub
  
End Class
