Partial Public Class CD9400Report_Large
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        CType(Me.TextBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSun1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTue1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFri1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSat1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSun2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTue2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFri2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSat2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSun3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMon3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTue3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFri3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSat3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSun4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMon4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTue4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWed4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThu4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFri4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSat4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSun5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMon5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTue5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWed5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThu5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFri5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSat5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSun6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMon6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTue6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWed6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtThu6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFri6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSat6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalDaysOfAtt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1056, Me.Label1057, Me.Label1058, Me.Label1059, Me.Label1060, Me.Label1061, Me.Label1062, Me.Text1171, Me.Text1188, Me.Text1189, Me.Text1190, Me.Text1191, Me.Text1192, Me.Text1193, Me.Box1049, Me.Box1050, Me.Box1051, Me.Box1052, Me.Box1053, Me.Box1054, Me.Box1055, Me.Label1064, Me.Label1027, Me.Box1011, Me.Label1020, Me.Label1021, Me.Label1022, Me.Label1023, Me.Label1024, Me.Label1025, Me.Label1026, Me.Text1194, Me.Text1195, Me.Text1196, Me.Text1197, Me.Text1198, Me.Text1199, Me.Text1200, Me.Box1013, Me.Box1014, Me.Box1015, Me.Box1016, Me.Box1017, Me.Box1018, Me.Box1019, Me.Label1028, Me.Label991, Me.Label984, Me.Label985, Me.Label986, Me.Label987, Me.Label988, Me.Label989, Me.Label990, Me.Label992, Me.Text1201, Me.Text1202, Me.Text1203, Me.Text1204, Me.Text1205, Me.Text1206, Me.Text1207, Me.Box978, Me.Box977, Me.Box979, Me.Box980, Me.Box981, Me.Box982, Me.Box983, Me.Label948, Me.Label949, Me.Label950, Me.Label951, Me.Label952, Me.Label953, Me.Label954, Me.Text1208, Me.Text1209, Me.Text1210, Me.Text1211, Me.Text1212, Me.Text1213, Me.Text1214, Me.Label930, Me.Label956, Me.Box588, Me.Box941, Me.Box942, Me.Box943, Me.Box944, Me.Box945, Me.Box946, Me.Box947, Me.Label932, Me.Label917, Me.Label931, Me.Label918, Me.Label919, Me.Label920, Me.Label921, Me.Label922, Me.Label923, Me.Text1215, Me.Text1216, Me.Text1217, Me.Text1218, Me.Text1219, Me.Text1220, Me.Text1221, Me.Box590, Me.Box591, Me.Box592, Me.Box593, Me.Box594, Me.Box595, Me.Box596, Me.Label933, Me.Box597, Me.Label1151, Me.Label1152, Me.Label934, Me.Label935, Me.Label936, Me.Label937, Me.Label875, Me.Label1144, Me.Label1145, Me.Label1146, Me.Label1147, Me.Label1148, Me.Label1149, Me.Label1150, Me.Text1222, Me.Text1223, Me.Text1224, Me.Text1225, Me.Text1226, Me.Text1227, Me.Text1228, Me.Box598, Me.Box1135, Me.Box1136, Me.Box1137, Me.Box1138, Me.Box1139, Me.Box1140, Me.Box1141, Me.Box599, Me.Box600, Me.Box601, Me.Box602, Me.Box603, Me.Label605, Me.Label955, Me.Label1063, Me.Box1142, Me.Box1143, Me.Line1133, Me.Box589, Me.Box940, Me.Box939, Me.Box976, Me.Box975, Me.Box1012, Me.Box1048, Me.Box1047, Me.Box550})
        Me.PageHeader.Height = 0.875!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1056
        '
        Me.Label1056.Height = 0.375!
        Me.Label1056.HyperLink = Nothing
        Me.Label1056.Left = 2.208333!
        Me.Label1056.Name = "Label1056"
        Me.Label1056.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label1056.Tag = ""
        Me.Label1056.Text = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
        Me.Label1056.Top = 0.4583333!
        Me.Label1056.Width = 0.125!
        '
        'Label1057
        '
        Me.Label1057.Height = 0.375!
        Me.Label1057.HyperLink = Nothing
        Me.Label1057.Left = 2.333333!
        Me.Label1057.Name = "Label1057"
        Me.Label1057.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label1057.Tag = ""
        Me.Label1057.Text = "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
        Me.Label1057.Top = 0.4583333!
        Me.Label1057.Width = 0.125!
        '
        'Label1058
        '
        Me.Label1058.Height = 0.375!
        Me.Label1058.HyperLink = Nothing
        Me.Label1058.Left = 2.458333!
        Me.Label1058.Name = "Label1058"
        Me.Label1058.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label1058.Tag = ""
        Me.Label1058.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e"
        Me.Label1058.Top = 0.4583333!
        Me.Label1058.Width = 0.125!
        '
        'Label1059
        '
        Me.Label1059.Height = 0.375!
        Me.Label1059.HyperLink = Nothing
        Me.Label1059.Left = 2.583333!
        Me.Label1059.Name = "Label1059"
        Me.Label1059.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label1059.Tag = ""
        Me.Label1059.Text = "W" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d"
        Me.Label1059.Top = 0.4583333!
        Me.Label1059.Width = 0.125!
        '
        'Label1060
        '
        Me.Label1060.Height = 0.375!
        Me.Label1060.HyperLink = Nothing
        Me.Label1060.Left = 2.708333!
        Me.Label1060.Name = "Label1060"
        Me.Label1060.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label1060.Tag = ""
        Me.Label1060.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "h" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u"
        Me.Label1060.Top = 0.4583333!
        Me.Label1060.Width = 0.125!
        '
        'Label1061
        '
        Me.Label1061.Height = 0.375!
        Me.Label1061.HyperLink = Nothing
        Me.Label1061.Left = 2.833333!
        Me.Label1061.Name = "Label1061"
        Me.Label1061.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label1061.Tag = ""
        Me.Label1061.Text = "F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i"
        Me.Label1061.Top = 0.4583333!
        Me.Label1061.Width = 0.125!
        '
        'Label1062
        '
        Me.Label1062.Height = 0.375!
        Me.Label1062.HyperLink = Nothing
        Me.Label1062.Left = 2.958333!
        Me.Label1062.Name = "Label1062"
        Me.Label1062.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label1062.Tag = ""
        Me.Label1062.Text = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "t"
        Me.Label1062.Top = 0.4583333!
        Me.Label1062.Width = 0.125!
        '
        'Text1171
        '
        Me.Text1171.DataField = "Day1"
        Me.Text1171.Height = 0.4583333!
        Me.Text1171.Left = 2.208333!
        Me.Text1171.Name = "Text1171"
        Me.Text1171.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1171.Tag = ""
        Me.Text1171.Text = "Day1"
        Me.Text1171.Top = 0.0!
        Me.Text1171.Width = 0.125!
        '
        'Text1188
        '
        Me.Text1188.DataField = "Day2"
        Me.Text1188.Height = 0.4576389!
        Me.Text1188.Left = 2.333333!
        Me.Text1188.Name = "Text1188"
        Me.Text1188.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1188.Tag = ""
        Me.Text1188.Text = "Day2"
        Me.Text1188.Top = 0.0!
        Me.Text1188.Width = 0.125!
        '
        'Text1189
        '
        Me.Text1189.DataField = "Day3"
        Me.Text1189.Height = 0.4576389!
        Me.Text1189.Left = 2.458333!
        Me.Text1189.Name = "Text1189"
        Me.Text1189.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1189.Tag = ""
        Me.Text1189.Text = "Day3"
        Me.Text1189.Top = 0.0!
        Me.Text1189.Width = 0.125!
        '
        'Text1190
        '
        Me.Text1190.DataField = "Day4"
        Me.Text1190.Height = 0.4576389!
        Me.Text1190.Left = 2.583333!
        Me.Text1190.Name = "Text1190"
        Me.Text1190.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1190.Tag = ""
        Me.Text1190.Text = "Day4"
        Me.Text1190.Top = 0.0!
        Me.Text1190.Width = 0.125!
        '
        'Text1191
        '
        Me.Text1191.DataField = "Day5"
        Me.Text1191.Height = 0.4576389!
        Me.Text1191.Left = 2.708333!
        Me.Text1191.Name = "Text1191"
        Me.Text1191.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1191.Tag = ""
        Me.Text1191.Text = "Day5"
        Me.Text1191.Top = 0.0!
        Me.Text1191.Width = 0.125!
        '
        'Text1192
        '
        Me.Text1192.DataField = "Day6"
        Me.Text1192.Height = 0.4576389!
        Me.Text1192.Left = 2.833333!
        Me.Text1192.Name = "Text1192"
        Me.Text1192.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1192.Tag = ""
        Me.Text1192.Text = "Day6"
        Me.Text1192.Top = 0.0!
        Me.Text1192.Width = 0.125!
        '
        'Text1193
        '
        Me.Text1193.DataField = "Day7"
        Me.Text1193.Height = 0.4576389!
        Me.Text1193.Left = 2.958333!
        Me.Text1193.Name = "Text1193"
        Me.Text1193.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1193.Tag = ""
        Me.Text1193.Text = "Day7"
        Me.Text1193.Top = 0.0!
        Me.Text1193.Width = 0.125!
        '
        'Box1049
        '
        Me.Box1049.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1049.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1049.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1049.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1049.Height = 0.875!
        Me.Box1049.Left = 2.208333!
        Me.Box1049.Name = "Box1049"
        Me.Box1049.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1049.Tag = ""
        Me.Box1049.Top = 0.0!
        Me.Box1049.Width = 0.125!
        '
        'Box1050
        '
        Me.Box1050.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1050.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1050.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1050.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1050.Height = 0.875!
        Me.Box1050.Left = 2.333333!
        Me.Box1050.Name = "Box1050"
        Me.Box1050.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1050.Tag = ""
        Me.Box1050.Top = 0.0!
        Me.Box1050.Width = 0.125!
        '
        'Box1051
        '
        Me.Box1051.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1051.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1051.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1051.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1051.Height = 0.875!
        Me.Box1051.Left = 2.458333!
        Me.Box1051.Name = "Box1051"
        Me.Box1051.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1051.Tag = ""
        Me.Box1051.Top = 0.0!
        Me.Box1051.Width = 0.125!
        '
        'Box1052
        '
        Me.Box1052.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1052.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1052.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1052.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1052.Height = 0.875!
        Me.Box1052.Left = 2.583333!
        Me.Box1052.Name = "Box1052"
        Me.Box1052.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1052.Tag = ""
        Me.Box1052.Top = 0.0!
        Me.Box1052.Width = 0.125!
        '
        'Box1053
        '
        Me.Box1053.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1053.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1053.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1053.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1053.Height = 0.875!
        Me.Box1053.Left = 2.708333!
        Me.Box1053.Name = "Box1053"
        Me.Box1053.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1053.Tag = ""
        Me.Box1053.Top = 0.0!
        Me.Box1053.Width = 0.125!
        '
        'Box1054
        '
        Me.Box1054.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1054.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1054.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1054.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1054.Height = 0.875!
        Me.Box1054.Left = 2.833333!
        Me.Box1054.Name = "Box1054"
        Me.Box1054.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1054.Tag = ""
        Me.Box1054.Top = 0.0!
        Me.Box1054.Width = 0.125!
        '
        'Box1055
        '
        Me.Box1055.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1055.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1055.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1055.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1055.Height = 0.875!
        Me.Box1055.Left = 2.958333!
        Me.Box1055.Name = "Box1055"
        Me.Box1055.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1055.Tag = ""
        Me.Box1055.Top = 0.0!
        Me.Box1055.Width = 0.125!
        '
        'Label1064
        '
        Me.Label1064.Height = 0.2604167!
        Me.Label1064.HyperLink = Nothing
        Me.Label1064.Left = 1.833333!
        Me.Label1064.Name = "Label1064"
        Me.Label1064.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label1064.Tag = ""
        Me.Label1064.Text = vbCrLf & "Fee"
        Me.Label1064.Top = 0.5833333!
        Me.Label1064.Width = 0.375!
        '
        'Label1027
        '
        Me.Label1027.Height = 0.25!
        Me.Label1027.HyperLink = Nothing
        Me.Label1027.Left = 3.083333!
        Me.Label1027.Name = "Label1027"
        Me.Label1027.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label1027.Tag = ""
        Me.Label1027.Text = "Amount Rcvd"
        Me.Label1027.Top = 0.5833333!
        Me.Label1027.Width = 0.375!
        '
        'Box1011
        '
        Me.Box1011.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1011.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1011.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1011.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1011.Height = 0.875!
        Me.Box1011.Left = 3.083333!
        Me.Box1011.Name = "Box1011"
        Me.Box1011.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1011.Tag = ""
        Me.Box1011.Top = 0.0!
        Me.Box1011.Width = 0.375!
        '
        'Label1020
        '
        Me.Label1020.Height = 0.375!
        Me.Label1020.HyperLink = Nothing
        Me.Label1020.Left = 4.166667!
        Me.Label1020.Name = "Label1020"
        Me.Label1020.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label1020.Tag = ""
        Me.Label1020.Text = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
        Me.Label1020.Top = 0.4583333!
        Me.Label1020.Width = 0.125!
        '
        'Label1021
        '
        Me.Label1021.Height = 0.375!
        Me.Label1021.HyperLink = Nothing
        Me.Label1021.Left = 4.291667!
        Me.Label1021.Name = "Label1021"
        Me.Label1021.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label1021.Tag = ""
        Me.Label1021.Text = "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
        Me.Label1021.Top = 0.4583333!
        Me.Label1021.Width = 0.125!
        '
        'Label1022
        '
        Me.Label1022.Height = 0.375!
        Me.Label1022.HyperLink = Nothing
        Me.Label1022.Left = 4.416667!
        Me.Label1022.Name = "Label1022"
        Me.Label1022.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label1022.Tag = ""
        Me.Label1022.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e"
        Me.Label1022.Top = 0.4583333!
        Me.Label1022.Width = 0.125!
        '
        'Label1023
        '
        Me.Label1023.Height = 0.375!
        Me.Label1023.HyperLink = Nothing
        Me.Label1023.Left = 4.541667!
        Me.Label1023.Name = "Label1023"
        Me.Label1023.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label1023.Tag = ""
        Me.Label1023.Text = "W" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d"
        Me.Label1023.Top = 0.4583333!
        Me.Label1023.Width = 0.125!
        '
        'Label1024
        '
        Me.Label1024.Height = 0.375!
        Me.Label1024.HyperLink = Nothing
        Me.Label1024.Left = 4.666667!
        Me.Label1024.Name = "Label1024"
        Me.Label1024.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label1024.Tag = ""
        Me.Label1024.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "h" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u"
        Me.Label1024.Top = 0.4583333!
        Me.Label1024.Width = 0.125!
        '
        'Label1025
        '
        Me.Label1025.Height = 0.375!
        Me.Label1025.HyperLink = Nothing
        Me.Label1025.Left = 4.791667!
        Me.Label1025.Name = "Label1025"
        Me.Label1025.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label1025.Tag = ""
        Me.Label1025.Text = "F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i"
        Me.Label1025.Top = 0.4583333!
        Me.Label1025.Width = 0.125!
        '
        'Label1026
        '
        Me.Label1026.Height = 0.375!
        Me.Label1026.HyperLink = Nothing
        Me.Label1026.Left = 4.916667!
        Me.Label1026.Name = "Label1026"
        Me.Label1026.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label1026.Tag = ""
        Me.Label1026.Text = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "t"
        Me.Label1026.Top = 0.4583333!
        Me.Label1026.Width = 0.125!
        '
        'Text1194
        '
        Me.Text1194.DataField = "Day8"
        Me.Text1194.Height = 0.4576389!
        Me.Text1194.Left = 4.166667!
        Me.Text1194.Name = "Text1194"
        Me.Text1194.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1194.Tag = ""
        Me.Text1194.Text = "Day8"
        Me.Text1194.Top = 0.0!
        Me.Text1194.Width = 0.125!
        '
        'Text1195
        '
        Me.Text1195.DataField = "Day9"
        Me.Text1195.Height = 0.4576389!
        Me.Text1195.Left = 4.291667!
        Me.Text1195.Name = "Text1195"
        Me.Text1195.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1195.Tag = ""
        Me.Text1195.Text = "Day9"
        Me.Text1195.Top = 0.0!
        Me.Text1195.Width = 0.125!
        '
        'Text1196
        '
        Me.Text1196.DataField = "Day10"
        Me.Text1196.Height = 0.4576389!
        Me.Text1196.Left = 4.416667!
        Me.Text1196.Name = "Text1196"
        Me.Text1196.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1196.Tag = ""
        Me.Text1196.Text = "Day10"
        Me.Text1196.Top = 0.0!
        Me.Text1196.Width = 0.125!
        '
        'Text1197
        '
        Me.Text1197.DataField = "Day11"
        Me.Text1197.Height = 0.4576389!
        Me.Text1197.Left = 4.541667!
        Me.Text1197.Name = "Text1197"
        Me.Text1197.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1197.Tag = ""
        Me.Text1197.Text = "Day11"
        Me.Text1197.Top = 0.0!
        Me.Text1197.Width = 0.125!
        '
        'Text1198
        '
        Me.Text1198.DataField = "Day12"
        Me.Text1198.Height = 0.4576389!
        Me.Text1198.Left = 4.666667!
        Me.Text1198.Name = "Text1198"
        Me.Text1198.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1198.Tag = ""
        Me.Text1198.Text = "Day12"
        Me.Text1198.Top = 0.0!
        Me.Text1198.Width = 0.125!
        '
        'Text1199
        '
        Me.Text1199.DataField = "Day13"
        Me.Text1199.Height = 0.4576389!
        Me.Text1199.Left = 4.791667!
        Me.Text1199.Name = "Text1199"
        Me.Text1199.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1199.Tag = ""
        Me.Text1199.Text = "Day13"
        Me.Text1199.Top = 0.0!
        Me.Text1199.Width = 0.125!
        '
        'Text1200
        '
        Me.Text1200.DataField = "Day14"
        Me.Text1200.Height = 0.4576389!
        Me.Text1200.Left = 4.916667!
        Me.Text1200.Name = "Text1200"
        Me.Text1200.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1200.Tag = ""
        Me.Text1200.Text = "Day14"
        Me.Text1200.Top = 0.0!
        Me.Text1200.Width = 0.125!
        '
        'Box1013
        '
        Me.Box1013.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1013.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1013.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1013.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1013.Height = 0.875!
        Me.Box1013.Left = 4.166667!
        Me.Box1013.Name = "Box1013"
        Me.Box1013.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1013.Tag = ""
        Me.Box1013.Top = 0.0!
        Me.Box1013.Width = 0.125!
        '
        'Box1014
        '
        Me.Box1014.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1014.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1014.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1014.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1014.Height = 0.875!
        Me.Box1014.Left = 4.291667!
        Me.Box1014.Name = "Box1014"
        Me.Box1014.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1014.Tag = ""
        Me.Box1014.Top = 0.0!
        Me.Box1014.Width = 0.125!
        '
        'Box1015
        '
        Me.Box1015.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1015.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1015.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1015.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1015.Height = 0.875!
        Me.Box1015.Left = 4.416667!
        Me.Box1015.Name = "Box1015"
        Me.Box1015.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1015.Tag = ""
        Me.Box1015.Top = 0.0!
        Me.Box1015.Width = 0.125!
        '
        'Box1016
        '
        Me.Box1016.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1016.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1016.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1016.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1016.Height = 0.875!
        Me.Box1016.Left = 4.541667!
        Me.Box1016.Name = "Box1016"
        Me.Box1016.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1016.Tag = ""
        Me.Box1016.Top = 0.0!
        Me.Box1016.Width = 0.125!
        '
        'Box1017
        '
        Me.Box1017.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1017.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1017.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1017.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1017.Height = 0.875!
        Me.Box1017.Left = 4.666667!
        Me.Box1017.Name = "Box1017"
        Me.Box1017.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1017.Tag = ""
        Me.Box1017.Top = 0.0!
        Me.Box1017.Width = 0.125!
        '
        'Box1018
        '
        Me.Box1018.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1018.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1018.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1018.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1018.Height = 0.875!
        Me.Box1018.Left = 4.791667!
        Me.Box1018.Name = "Box1018"
        Me.Box1018.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1018.Tag = ""
        Me.Box1018.Top = 0.0!
        Me.Box1018.Width = 0.125!
        '
        'Box1019
        '
        Me.Box1019.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1019.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1019.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1019.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1019.Height = 0.875!
        Me.Box1019.Left = 4.916667!
        Me.Box1019.Name = "Box1019"
        Me.Box1019.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1019.Tag = ""
        Me.Box1019.Top = 0.0!
        Me.Box1019.Width = 0.125!
        '
        'Label1028
        '
        Me.Label1028.Height = 0.25!
        Me.Label1028.HyperLink = Nothing
        Me.Label1028.Left = 3.458333!
        Me.Label1028.Name = "Label1028"
        Me.Label1028.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label1028.Tag = ""
        Me.Label1028.Text = "Receipt No. and Date"
        Me.Label1028.Top = 0.5833333!
        Me.Label1028.Width = 0.7083333!
        '
        'Label991
        '
        Me.Label991.Height = 0.25!
        Me.Label991.HyperLink = Nothing
        Me.Label991.Left = 5.041667!
        Me.Label991.Name = "Label991"
        Me.Label991.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label991.Tag = ""
        Me.Label991.Text = "Amount Rcvd"
        Me.Label991.Top = 0.5833333!
        Me.Label991.Width = 0.375!
        '
        'Label984
        '
        Me.Label984.Height = 0.375!
        Me.Label984.HyperLink = Nothing
        Me.Label984.Left = 6.125!
        Me.Label984.Name = "Label984"
        Me.Label984.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label984.Tag = ""
        Me.Label984.Text = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
        Me.Label984.Top = 0.4583333!
        Me.Label984.Width = 0.125!
        '
        'Label985
        '
        Me.Label985.Height = 0.375!
        Me.Label985.HyperLink = Nothing
        Me.Label985.Left = 6.25!
        Me.Label985.Name = "Label985"
        Me.Label985.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label985.Tag = ""
        Me.Label985.Text = "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
        Me.Label985.Top = 0.4583333!
        Me.Label985.Width = 0.125!
        '
        'Label986
        '
        Me.Label986.Height = 0.375!
        Me.Label986.HyperLink = Nothing
        Me.Label986.Left = 6.375!
        Me.Label986.Name = "Label986"
        Me.Label986.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label986.Tag = ""
        Me.Label986.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e"
        Me.Label986.Top = 0.4583333!
        Me.Label986.Width = 0.125!
        '
        'Label987
        '
        Me.Label987.Height = 0.375!
        Me.Label987.HyperLink = Nothing
        Me.Label987.Left = 6.5!
        Me.Label987.Name = "Label987"
        Me.Label987.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label987.Tag = ""
        Me.Label987.Text = "W" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d"
        Me.Label987.Top = 0.4583333!
        Me.Label987.Width = 0.125!
        '
        'Label988
        '
        Me.Label988.Height = 0.375!
        Me.Label988.HyperLink = Nothing
        Me.Label988.Left = 6.625!
        Me.Label988.Name = "Label988"
        Me.Label988.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label988.Tag = ""
        Me.Label988.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "h" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u"
        Me.Label988.Top = 0.4583333!
        Me.Label988.Width = 0.125!
        '
        'Label989
        '
        Me.Label989.Height = 0.375!
        Me.Label989.HyperLink = Nothing
        Me.Label989.Left = 6.75!
        Me.Label989.Name = "Label989"
        Me.Label989.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label989.Tag = ""
        Me.Label989.Text = "F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i"
        Me.Label989.Top = 0.4583333!
        Me.Label989.Width = 0.125!
        '
        'Label990
        '
        Me.Label990.Height = 0.375!
        Me.Label990.HyperLink = Nothing
        Me.Label990.Left = 6.875!
        Me.Label990.Name = "Label990"
        Me.Label990.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label990.Tag = ""
        Me.Label990.Text = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "t"
        Me.Label990.Top = 0.4583333!
        Me.Label990.Width = 0.125!
        '
        'Label992
        '
        Me.Label992.Height = 0.25!
        Me.Label992.HyperLink = Nothing
        Me.Label992.Left = 5.416667!
        Me.Label992.Name = "Label992"
        Me.Label992.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label992.Tag = ""
        Me.Label992.Text = "Receipt No. and Date"
        Me.Label992.Top = 0.5833333!
        Me.Label992.Width = 0.7083333!
        '
        'Text1201
        '
        Me.Text1201.DataField = "Day15"
        Me.Text1201.Height = 0.4576389!
    End Sub

End Class
