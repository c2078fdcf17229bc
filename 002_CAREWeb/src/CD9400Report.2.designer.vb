Partial Public Class CD9400Report
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Label1056
        '
        Me.Label1056.Height = 0.375!
        Me.Label1056.HyperLink = Nothing
        Me.Label1056.Left = 2.875!
        Me.Label1056.Name = "Label1056"
        Me.Label1056.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1056.Tag = ""
        Me.Label1056.Text = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
        Me.Label1056.Top = 0.4583333!
        Me.Label1056.Width = 0.125!
        '
        'Label1057
        '
        Me.Label1057.Height = 0.375!
        Me.Label1057.HyperLink = Nothing
        Me.Label1057.Left = 3.0!
        Me.Label1057.Name = "Label1057"
        Me.Label1057.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1057.Tag = ""
        Me.Label1057.Text = "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
        Me.Label1057.Top = 0.4583333!
        Me.Label1057.Width = 0.125!
        '
        'Label1058
        '
        Me.Label1058.Height = 0.375!
        Me.Label1058.HyperLink = Nothing
        Me.Label1058.Left = 3.125!
        Me.Label1058.Name = "Label1058"
        Me.Label1058.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1058.Tag = ""
        Me.Label1058.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e"
        Me.Label1058.Top = 0.4583333!
        Me.Label1058.Width = 0.125!
        '
        'Label1059
        '
        Me.Label1059.Height = 0.375!
        Me.Label1059.HyperLink = Nothing
        Me.Label1059.Left = 3.25!
        Me.Label1059.Name = "Label1059"
        Me.Label1059.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1059.Tag = ""
        Me.Label1059.Text = "W" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d"
        Me.Label1059.Top = 0.4583333!
        Me.Label1059.Width = 0.125!
        '
        'Label1060
        '
        Me.Label1060.Height = 0.375!
        Me.Label1060.HyperLink = Nothing
        Me.Label1060.Left = 3.375!
        Me.Label1060.Name = "Label1060"
        Me.Label1060.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1060.Tag = ""
        Me.Label1060.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "h" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u"
        Me.Label1060.Top = 0.4583333!
        Me.Label1060.Width = 0.125!
        '
        'Label1061
        '
        Me.Label1061.Height = 0.375!
        Me.Label1061.HyperLink = Nothing
        Me.Label1061.Left = 3.5!
        Me.Label1061.Name = "Label1061"
        Me.Label1061.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1061.Tag = ""
        Me.Label1061.Text = "F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i"
        Me.Label1061.Top = 0.4583333!
        Me.Label1061.Width = 0.125!
        '
        'Label1062
        '
        Me.Label1062.Height = 0.375!
        Me.Label1062.HyperLink = Nothing
        Me.Label1062.Left = 3.625!
        Me.Label1062.Name = "Label1062"
        Me.Label1062.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1062.Tag = ""
        Me.Label1062.Text = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "t"
        Me.Label1062.Top = 0.4583333!
        Me.Label1062.Width = 0.125!
        '
        'Label1064
        '
        Me.Label1064.Height = 0.2604167!
        Me.Label1064.HyperLink = Nothing
        Me.Label1064.Left = 2.416667!
        Me.Label1064.Name = "Label1064"
        Me.Label1064.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1064.Tag = ""
        Me.Label1064.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fee"
        Me.Label1064.Top = 0.5833333!
        Me.Label1064.Width = 0.4583333!
        '
        'Text1177
        '
        Me.Text1177.DataField = "Day7"
        Me.Text1177.Height = 0.4479167!
        Me.Text1177.Left = 3.625!
        Me.Text1177.Name = "Text1177"
        Me.Text1177.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1177.Tag = ""
        Me.Text1177.Text = "Day7"
        Me.Text1177.Top = 0.01041667!
        Me.Text1177.Width = 0.125!
        '
        'Text1176
        '
        Me.Text1176.DataField = "Day6"
        Me.Text1176.Height = 0.4479167!
        Me.Text1176.Left = 3.5!
        Me.Text1176.Name = "Text1176"
        Me.Text1176.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1176.Tag = ""
        Me.Text1176.Text = "Day6"
        Me.Text1176.Top = 0.01041667!
        Me.Text1176.Width = 0.125!
        '
        'Text1174
        '
        Me.Text1174.DataField = "Day4"
        Me.Text1174.Height = 0.4479167!
        Me.Text1174.Left = 3.25!
        Me.Text1174.Name = "Text1174"
        Me.Text1174.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1174.Tag = ""
        Me.Text1174.Text = "Day4"
        Me.Text1174.Top = 0.01041667!
        Me.Text1174.Width = 0.125!
        '
        'Text1175
        '
        Me.Text1175.DataField = "Day5"
        Me.Text1175.Height = 0.4479167!
        Me.Text1175.Left = 3.375!
        Me.Text1175.Name = "Text1175"
        Me.Text1175.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1175.Tag = ""
        Me.Text1175.Text = "Day5"
        Me.Text1175.Top = 0.01041667!
        Me.Text1175.Width = 0.125!
        '
        'Text1173
        '
        Me.Text1173.DataField = "Day3"
        Me.Text1173.Height = 0.4479167!
        Me.Text1173.Left = 3.125!
        Me.Text1173.Name = "Text1173"
        Me.Text1173.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1173.Tag = ""
        Me.Text1173.Text = "Day3"
        Me.Text1173.Top = 0.01041667!
        Me.Text1173.Width = 0.125!
        '
        'Text1172
        '
        Me.Text1172.DataField = "Day2"
        Me.Text1172.Height = 0.4479167!
        Me.Text1172.Left = 3.0!
        Me.Text1172.Name = "Text1172"
        Me.Text1172.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1172.Tag = ""
        Me.Text1172.Text = "Day2"
        Me.Text1172.Top = 0.01!
        Me.Text1172.Width = 0.125!
        '
        'Text1171
        '
        Me.Text1171.DataField = "Day1"
        Me.Text1171.Height = 0.4479167!
        Me.Text1171.Left = 2.875!
        Me.Text1171.Name = "Text1171"
        Me.Text1171.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1171.Tag = ""
        Me.Text1171.Text = "Day1"
        Me.Text1171.Top = 0.01!
        Me.Text1171.Width = 0.125!
        '
        'Box1048
        '
        Me.Box1048.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1048.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1048.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1048.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1048.Height = 0.875!
        Me.Box1048.Left = 2.416667!
        Me.Box1048.Name = "Box1048"
        Me.Box1048.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1048.Tag = ""
        Me.Box1048.Top = 0!
        Me.Box1048.Width = 0.4583333!
        '
        'Box1011
        '
        Me.Box1011.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1011.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1011.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1011.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1011.Height = 0.875!
        Me.Box1011.Left = 3.75!
        Me.Box1011.Name = "Box1011"
        Me.Box1011.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1011.Tag = ""
        Me.Box1011.Top = 0!
        Me.Box1011.Width = 0.4583333!
        '
        'Box1049
        '
        Me.Box1049.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1049.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1049.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1049.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1049.Height = 0.875!
        Me.Box1049.Left = 2.875!
        Me.Box1049.Name = "Box1049"
        Me.Box1049.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1049.Tag = ""
        Me.Box1049.Top = 0!
        Me.Box1049.Width = 0.125!
        '
        'Box1050
        '
        Me.Box1050.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1050.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1050.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1050.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1050.Height = 0.875!
        Me.Box1050.Left = 3.0!
        Me.Box1050.Name = "Box1050"
        Me.Box1050.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1050.Tag = ""
        Me.Box1050.Top = 0!
        Me.Box1050.Width = 0.125!
        '
        'Box1051
        '
        Me.Box1051.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1051.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1051.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1051.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1051.Height = 0.875!
        Me.Box1051.Left = 3.125!
        Me.Box1051.Name = "Box1051"
        Me.Box1051.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1051.Tag = ""
        Me.Box1051.Top = 0!
        Me.Box1051.Width = 0.125!
        '
        'Box1052
        '
        Me.Box1052.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1052.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1052.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1052.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1052.Height = 0.875!
        Me.Box1052.Left = 3.25!
        Me.Box1052.Name = "Box1052"
        Me.Box1052.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1052.Tag = ""
        Me.Box1052.Top = 0!
        Me.Box1052.Width = 0.125!
        '
        'Box1053
        '
        Me.Box1053.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1053.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1053.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1053.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1053.Height = 0.875!
        Me.Box1053.Left = 3.375!
        Me.Box1053.Name = "Box1053"
        Me.Box1053.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1053.Tag = ""
        Me.Box1053.Top = 0!
        Me.Box1053.Width = 0.125!
        '
        'Box1054
        '
        Me.Box1054.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1054.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1054.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1054.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1054.Height = 0.875!
        Me.Box1054.Left = 3.5!
        Me.Box1054.Name = "Box1054"
        Me.Box1054.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1054.Tag = ""
        Me.Box1054.Top = 0!
        Me.Box1054.Width = 0.125!
        '
        'Box1055
        '
        Me.Box1055.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1055.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1055.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1055.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1055.Height = 0.875!
        Me.Box1055.Left = 3.625!
        Me.Box1055.Name = "Box1055"
        Me.Box1055.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1055.Tag = ""
        Me.Box1055.Top = 0!
        Me.Box1055.Width = 0.125!
        '
        'Label1028
        '
        Me.Label1028.Height = 0.125!
        Me.Label1028.HyperLink = Nothing
        Me.Label1028.Left = 4.208333!
        Me.Label1028.Name = "Label1028"
        Me.Label1028.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1028.Tag = ""
        Me.Label1028.Text = "Receipt No. and Date"
        Me.Label1028.Top = 0.7083333!
        Me.Label1028.Width = 1.125!
        '
        'Label991
        '
        Me.Label991.Height = 0.25!
        Me.Label991.HyperLink = Nothing
        Me.Label991.Left = 6.208333!
        Me.Label991.Name = "Label991"
        Me.Label991.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label991.Tag = ""
        Me.Label991.Text = "Amount Received"
        Me.Label991.Top = 0.5833333!
        Me.Label991.Width = 0.4583333!
        '
        'Label1024
        '
        Me.Label1024.Height = 0.375!
        Me.Label1024.HyperLink = Nothing
        Me.Label1024.Left = 5.833333!
        Me.Label1024.Name = "Label1024"
        Me.Label1024.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1024.Tag = ""
        Me.Label1024.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "h" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u"
        Me.Label1024.Top = 0.4583333!
        Me.Label1024.Width = 0.125!
        '
        'Label1026
        '
        Me.Label1026.Height = 0.375!
        Me.Label1026.HyperLink = Nothing
        Me.Label1026.Left = 6.083333!
        Me.Label1026.Name = "Label1026"
        Me.Label1026.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1026.Tag = ""
        Me.Label1026.Text = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "t"
        Me.Label1026.Top = 0.4583333!
        Me.Label1026.Width = 0.125!
        '
        'Label1025
        '
        Me.Label1025.Height = 0.375!
        Me.Label1025.HyperLink = Nothing
        Me.Label1025.Left = 5.958333!
        Me.Label1025.Name = "Label1025"
        Me.Label1025.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1025.Tag = ""
        Me.Label1025.Text = "F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i"
        Me.Label1025.Top = 0.4583333!
        Me.Label1025.Width = 0.125!
        '
        'Label1020
        '
        Me.Label1020.Height = 0.375!
        Me.Label1020.HyperLink = Nothing
        Me.Label1020.Left = 5.333!
        Me.Label1020.Name = "Label1020"
        Me.Label1020.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1020.Tag = ""
        Me.Label1020.Text = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
        Me.Label1020.Top = 0.458!
        Me.Label1020.Width = 0.125!
        '
        'Label1021
        '
        Me.Label1021.Height = 0.375!
        Me.Label1021.HyperLink = Nothing
        Me.Label1021.Left = 5.458!
        Me.Label1021.Name = "Label1021"
        Me.Label1021.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1021.Tag = ""
        Me.Label1021.Text = "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
        Me.Label1021.Top = 0.458!
        Me.Label1021.Width = 0.125!
        '
        'Label1022
        '
        Me.Label1022.Height = 0.375!
        Me.Label1022.HyperLink = Nothing
        Me.Label1022.Left = 5.583333!
        Me.Label1022.Name = "Label1022"
        Me.Label1022.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1022.Tag = ""
        Me.Label1022.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e"
        Me.Label1022.Top = 0.4583333!
        Me.Label1022.Width = 0.125!
        '
        'Label1023
        '
        Me.Label1023.Height = 0.375!
        Me.Label1023.HyperLink = Nothing
        Me.Label1023.Left = 5.708!
        Me.Label1023.Name = "Label1023"
        Me.Label1023.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1023.Tag = ""
        Me.Label1023.Text = "W" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d"
        Me.Label1023.Top = 0.458!
        Me.Label1023.Width = 0.125!
        '
        'Text1178
        '
        Me.Text1178.DataField = "Day8"
        Me.Text1178.Height = 0.4479167!
        Me.Text1178.Left = 5.333333!
        Me.Text1178.Name = "Text1178"
        Me.Text1178.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1178.Tag = ""
        Me.Text1178.Text = "Day8"
        Me.Text1178.Top = 0!
        Me.Text1178.Width = 0.125!
        '
        'Text1179
        '
        Me.Text1179.DataField = "Day9"
        Me.Text1179.Height = 0.4479167!
        Me.Text1179.Left = 5.458333!
        Me.Text1179.Name = "Text1179"
        Me.Text1179.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1179.Tag = ""
        Me.Text1179.Text = "Day9"
        Me.Text1179.Top = 0!
        Me.Text1179.Width = 0.125!
        '
        'Text1180
        '
        Me.Text1180.DataField = "Day10"
        Me.Text1180.Height = 0.4479167!
        Me.Text1180.Left = 5.583333!
        Me.Text1180.Name = "Text1180"
        Me.Text1180.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1180.Tag = ""
        Me.Text1180.Text = "Day10"
        Me.Text1180.Top = 0!
        Me.Text1180.Width = 0.125!
        '
        'Text1181
        '
        Me.Text1181.DataField = "Day11"
        Me.Text1181.Height = 0.4479167!
        Me.Text1181.Left = 5.708333!
        Me.Text1181.Name = "Text1181"
        Me.Text1181.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1181.Tag = ""
        Me.Text1181.Text = "Day11"
        Me.Text1181.Top = 0!
        Me.Text1181.Width = 0.125!
        '
        'Text1182
        '
        Me.Text1182.DataField = "Day12"
        Me.Text1182.Height = 0.4479167!
        Me.Text1182.Left = 5.833333!
        Me.Text1182.Name = "Text1182"
        Me.Text1182.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1182.Tag = ""
        Me.Text1182.Text = "Day12"
        Me.Text1182.Top = 0!
        Me.Text1182.Width = 0.125!
        '
        'Text1183
        '
        Me.Text1183.DataField = "Day13"
        Me.Text1183.Height = 0.4479167!
        Me.Text1183.Left = 5.958333!
        Me.Text1183.Name = "Text1183"
        Me.Text1183.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1183.Tag = ""
        Me.Text1183.Text = "Day13"
        Me.Text1183.Top = 0!
        Me.Text1183.Width = 0.125!
        '
        'Text1184
        '
        Me.Text1184.DataField = "Day14"
        Me.Text1184.Height = 0.4479167!
        Me.Text1184.Left = 6.083333!
        Me.Text1184.Name = "Text1184"
        Me.Text1184.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1184.Tag = ""
        Me.Text1184.Text = "Day14"
        Me.Text1184.Top = 0!
        Me.Text1184.Width = 0.125!
        '
        'Box975
        '
        Me.Box975.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box975.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box975.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box975.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box975.Height = 0.875!
        Me.Box975.Left = 6.208333!
        Me.Box975.Name = "Box975"
        Me.Box975.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box975.Tag = ""
        Me.Box975.Top = 0!
        Me.Box975.Width = 0.4583333!
        '
        'Box1012
        '
        Me.Box1012.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1012.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1012.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1012.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1012.Height = 0.875!
        Me.Box1012.Left = 4.208333!
        Me.Box1012.Name = "Box1012"
        Me.Box1012.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1012.Tag = ""
        Me.Box1012.Top = 0!
        Me.Box1012.Width = 1.125!
        '
        'Box1013
        '
        Me.Box1013.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1013.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1013.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1013.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1013.Height = 0.875!
        Me.Box1013.Left = 5.333333!
        Me.Box1013.Name = "Box1013"
        Me.Box1013.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1013.Tag = ""
        Me.Box1013.Top = 0!
        Me.Box1013.Width = 0.125!
        '
        'Box1014
        '
        Me.Box1014.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1014.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1014.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1014.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1014.Height = 0.875!
        Me.Box1014.Left = 5.458333!
        Me.Box1014.Name = "Box1014"
        Me.Box1014.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1014.Tag = ""
        Me.Box1014.Top = 0!
        Me.Box1014.Width = 0.125!
        '
        'Box1015
        '
        Me.Box1015.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1015.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1015.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1015.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1015.Height = 0.875!
        Me.Box1015.Left = 5.583333!
        Me.Box1015.Name = "Box1015"
        Me.Box1015.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1015.Tag = ""
        Me.Box1015.Top = 0!
        Me.Box1015.Width = 0.125!
        '
        'Box1016
        '
        Me.Box1016.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1016.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1016.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1016.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1016.Height = 0.875!
        Me.Box1016.Left = 5.708333!
        Me.Box1016.Name = "Box1016"
        Me.Box1016.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1016.Tag = ""
        Me.Box1016.Top = 0!
        Me.Box1016.Width = 0.125!
        '
        'Box1017
        '
        Me.Box1017.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1017.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1017.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1017.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1017.Height = 0.875!
        Me.Box1017.Left = 5.833333!
        Me.Box1017.Name = "Box1017"
        Me.Box1017.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1017.Tag = ""
        Me.Box1017.Top = 0!
        Me.Box1017.Width = 0.125!
        '
        'Box1018
        '
        Me.Box1018.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1018.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1018.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1018.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1018.Height = 0.875!
        Me.Box1018.Left = 5.958333!
        Me.Box1018.Name = "Box1018"
        Me.Box1018.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1018.Tag = ""
        Me.Box1018.Top = 0!
        Me.Box1018.Width = 0.125!
        '
        'Box1019
        '
        Me.Box1019.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1019.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1019.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1019.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1019.Height = 0.875!
        Me.Box1019.Left = 6.083333!
        Me.Box1019.Name = "Box1019"
        Me.Box1019.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1019.Tag = ""
        Me.Box1019.Top = 0!
        Me.Box1019.Width = 0.125!
        '
        'Label992
        '
        Me.Label992.Height = 0.125!
        Me.Label992.HyperLink = Nothing
        Me.Label992.Left = 6.666667!
        Me.Label992.Name = "Label992"
        Me.Label992.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label992.Tag = ""
        Me.Label992.Text = "Receipt No. and Date"
        Me.Label992.Top = 0.7083333!
        Me.Label992.Width = 1.125!
        '
        'Label956
        '
        Me.Label956.Height = 0.125!
        Me.Label956.HyperLink = Nothing
        Me.Label956.Left = 9.125!
        Me.Label956.Name = "Label956"
        Me.Label956.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label956.Tag = ""
        Me.Label956.Text = "Receipt No. and Date"
        Me.Label956.Top = 0.7083333!
        Me.Label956.Width = 1.125!
        '
        'Label955
        '
        Me.Label955.Height = 0.25!
        Me.Label955.HyperLink = Nothing
        Me.Label955.Left = 8.666667!
        Me.Label955.Name = "Label955"
        Me.Label955.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label955.Tag = ""
        Me.Label955.Text = "Amount Received"
        Me.Label955.Top = 0.5833333!
        Me.Label955.Width = 0.4583333!
        '
        'Text1191
        '
        Me.Text1191.DataField = "Day21"
        Me.Text1191.Height = 0.4479167!
        Me.Text1191.Left = 8.541667!
        Me.Text1191.Name = "Text1191"
        Me.Text1191.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1191.Tag = ""
        Me.Text1191.Text = "Day21"
        Me.Text1191.Top = 0!
        Me.Text1191.Width = 0.125!
        '
        'Text1190
        '
        Me.Text1190.DataField = "Day20"
        Me.Text1190.Height = 0.4479167!
        Me.Text1190.Left = 8.416667!
        Me.Text1190.Name = "Text1190"
        Me.Text1190.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1190.Tag = ""
        Me.Text1190.Text = "Day20"
        Me.Text1190.Top = 0!
        Me.Text1190.Width = 0.125!
        '
        'Text1189
        '
        Me.Text1189.DataField = "Day19"
        Me.Text1189.Height = 0.4479167!
        Me.Text1189.Left = 8.291667!
        Me.Text1189.Name = "Text1189"
        Me.Text1189.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1189.Tag = ""
        Me.Text1189.Text = "Day19"
        Me.Text1189.Top = 0!
        Me.Text1189.Width = 0.125!
        '
        'Text1188
        '
        Me.Text1188.DataField = "Day18"
        Me.Text1188.Height = 0.4479167!
        Me.Text1188.Left = 8.166667!
        Me.Text1188.Name = "Text1188"
        Me.Text1188.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1188.Tag = ""
        Me.Text1188.Text = "Day18"
        Me.Text1188.Top = 0!
        Me.Text1188.Width = 0.125!
        '
        'Text1187
        '
        Me.Text1187.DataField = "Day17"
        Me.Text1187.Height = 0.4479167!
        Me.Text1187.Left = 8.041667!
        Me.Text1187.Name = "Text1187"
        Me.Text1187.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1187.Tag = ""
        Me.Text1187.Text = "Day17"
        Me.Text1187.Top = 0!
        Me.Text1187.Width = 0.125!
        '
        'Text1186
        '
        Me.Text1186.DataField = "Day16"
        Me.Text1186.Height = 0.4479167!
        Me.Text1186.Left = 7.916667!
        Me.Text1186.Name = "Text1186"
        Me.Text1186.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1186.Tag = ""
        Me.Text1186.Text = "Day16"
        Me.Text1186.Top = 0!
        Me.Text1186.Width = 0.125!
        '
        'Text1185
        '
        Me.Text1185.DataField = "Day15"
        Me.Text1185.Height = 0.4479167!
        Me.Text1185.Left = 7.791667!
        Me.Text1185.Name = "Text1185"
        Me.Text1185.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text1185.Tag = ""
        Me.Text1185.Text = "Day15"
        Me.Text1185.Top = 0!
        Me.Text1185.Width = 0.125!
        '
        'Box976
        '
        Me.Box976.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box976.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box976.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box976.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box976.Height = 0.875!
        Me.Box976.Left = 6.666667!
        Me.Box976.Name = "Box976"
        Me.Box976.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box976.Tag = ""
        Me.Box976.Top = 0!

    End Sub

End Class
