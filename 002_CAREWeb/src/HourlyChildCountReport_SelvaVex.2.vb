Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing

Partial Public Class HourlyChildCountReport_SelvaVex
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        ' 
        ' Box1101
        ' 
        Me.Box1101.Top = 0.6666667!
        Me.Box1101.Width = 0.375!
        ' 
        ' Box1102
        ' 
        Me.Box1102.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1102.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1102.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1102.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1102.Height = 0.1666667!
        Me.Box1102.Left = 4.260417!
        Me.Box1102.LineWeight = 0!
        Me.Box1102.Name = "Box1102"
        Me.Box1102.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1102.Tag = ""
        Me.Box1102.Top = 0.6666667!
        Me.Box1102.Width = 0.375!
        ' 
        ' Box1103
        ' 
        Me.Box1103.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1103.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1103.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1103.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1103.Height = 0.1666667!
        Me.Box1103.Left = 4.635417!
        Me.Box1103.LineWeight = 0!
        Me.Box1103.Name = "Box1103"
        Me.Box1103.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1103.Tag = ""
        Me.Box1103.Top = 0.6666667!
        Me.Box1103.Width = 0.375!
        ' 
        ' Box1104
        ' 
        Me.Box1104.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1104.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1104.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1104.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1104.Height = 0.1666667!
        Me.Box1104.Left = 5.010417!
        Me.Box1104.LineWeight = 0!
        Me.Box1104.Name = "Box1104"
        Me.Box1104.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1104.Tag = ""
        Me.Box1104.Top = 0.6666667!
        Me.Box1104.Width = 0.375!
        ' 
        ' Box1105
        ' 
        Me.Box1105.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1105.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1105.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1105.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1105.Height = 0.1666667!
        Me.Box1105.Left = 5.385417!
        Me.Box1105.LineWeight = 0!
        Me.Box1105.Name = "Box1105"
        Me.Box1105.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1105.Tag = ""
        Me.Box1105.Top = 0.6666667!
        Me.Box1105.Width = 0.375!
        ' 
        ' Box1106
        ' 
        Me.Box1106.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1106.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1106.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1106.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1106.Height = 0.1666667!
        Me.Box1106.Left = 5.760417!
        Me.Box1106.LineWeight = 0!
        Me.Box1106.Name = "Box1106"
        Me.Box1106.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1106.Tag = ""
        Me.Box1106.Top = 0.6666667!
        Me.Box1106.Width = 0.375!
        ' 
        ' Box1107
        ' 
        Me.Box1107.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1107.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1107.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1107.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1107.Height = 0.1666667!
        Me.Box1107.Left = 6.135417!
        Me.Box1107.LineWeight = 0!
        Me.Box1107.Name = "Box1107"
        Me.Box1107.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1107.Tag = ""
        Me.Box1107.Top = 0.6666667!
        Me.Box1107.Width = 0.375!
        ' 
        ' Box1108
        ' 
        Me.Box1108.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1108.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1108.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1108.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1108.Height = 0.1666667!
        Me.Box1108.Left = 6.510417!
        Me.Box1108.LineWeight = 0!
        Me.Box1108.Name = "Box1108"
        Me.Box1108.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1108.Tag = ""
        Me.Box1108.Top = 0.6666667!
        Me.Box1108.Width = 0.375!
        ' 
        ' Box1109
        ' 
        Me.Box1109.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1109.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1109.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1109.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1109.Height = 0.1666667!
        Me.Box1109.Left = 6.885417!
        Me.Box1109.LineWeight = 0!
        Me.Box1109.Name = "Box1109"
        Me.Box1109.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1109.Tag = ""
        Me.Box1109.Top = 0.6666667!
        Me.Box1109.Width = 0.375!
        ' 
        ' Box1110
        ' 
        Me.Box1110.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1110.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1110.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1110.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1110.Height = 0.1666667!
        Me.Box1110.Left = 7.260417!
        Me.Box1110.LineWeight = 0!
        Me.Box1110.Name = "Box1110"
        Me.Box1110.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1110.Tag = ""
        Me.Box1110.Top = 0.6666667!
        Me.Box1110.Width = 0.375!
        ' 
        ' Box1111
        ' 
        Me.Box1111.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1111.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1111.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1111.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1111.Height = 0.1666667!
        Me.Box1111.Left = 7.635417!
        Me.Box1111.LineWeight = 0!
        Me.Box1111.Name = "Box1111"
        Me.Box1111.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1111.Tag = ""
        Me.Box1111.Top = 0.6666667!
        Me.Box1111.Width = 0.375!
        ' 
        ' Box1112
        ' 
        Me.Box1112.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1112.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1112.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1112.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1112.Height = 0.1666667!
        Me.Box1112.Left = 8.010417!
        Me.Box1112.LineWeight = 0!
        Me.Box1112.Name = "Box1112"
        Me.Box1112.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1112.Tag = ""
        Me.Box1112.Top = 0.6666667!
        Me.Box1112.Width = 0.375!
        ' 
        ' Box1113
        ' 
        Me.Box1113.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1113.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1113.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1113.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1113.Height = 0.1666667!
        Me.Box1113.Left = 8.385417!
        Me.Box1113.LineWeight = 0!
        Me.Box1113.Name = "Box1113"
        Me.Box1113.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1113.Tag = ""
        Me.Box1113.Top = 0.6666667!
        Me.Box1113.Width = 0.375!
        ' 
        ' Box1114
        ' 
        Me.Box1114.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1114.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1114.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1114.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1114.Height = 0.1666667!
        Me.Box1114.Left = 8.760417!
        Me.Box1114.LineWeight = 0!
        Me.Box1114.Name = "Box1114"
        Me.Box1114.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1114.Tag = ""
        Me.Box1114.Top = 0.6666667!
        Me.Box1114.Width = 0.375!
        ' 
        ' Box1115
        ' 
        Me.Box1115.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1115.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1115.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1115.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1115.Height = 0.1666667!
        Me.Box1115.Left = 9.135417!
        Me.Box1115.LineWeight = 0!
        Me.Box1115.Name = "Box1115"
        Me.Box1115.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1115.Tag = ""
        Me.Box1115.Top = 0.6666667!
        Me.Box1115.Width = 0.375!
        ' 
        ' Box1116
        ' 
        Me.Box1116.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1116.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1116.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1116.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1116.Height = 0.1666667!
        Me.Box1116.Left = 9.510417!
        Me.Box1116.LineWeight = 0!
        Me.Box1116.Name = "Box1116"
        Me.Box1116.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1116.Tag = ""
        Me.Box1116.Top = 0.6666667!
        Me.Box1116.Width = 0.375!
        ' 
        ' Box1117
        ' 
        Me.Box1117.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1117.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1117.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1117.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1117.Height = 0.1666667!
        Me.Box1117.Left = 9.885417!
        Me.Box1117.LineWeight = 0!
        Me.Box1117.Name = "Box1117"
        Me.Box1117.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1117.Tag = ""
        Me.Box1117.Top = 0.6666667!
        Me.Box1117.Width = 0.375!
        ' 
        ' Text1138
        ' 
        Me.Text1138.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1138.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1138.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1138.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1138.Height = 0.1666667!
        Me.Text1138.Left = 2.0!
        Me.Text1138.Name = "Text1138"
        Me.Text1138.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text1138.Tag = "Position=1"
        Me.Text1138.Text = Nothing
        Me.Text1138.Top = 0.0!
        Me.Text1138.Width = 0.375!
        ' 
        ' Text1139
        ' 
        Me.Text1139.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1139.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1139.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1139.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1139.Height = 0.1666667!
        Me.Text1139.Left = 2.0!
        Me.Text1139.Name = "Text1139"
        Me.Text1139.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text1139.Tag = "Position=1"
        Me.Text1139.Text = Nothing
        Me.Text1139.Top = 0.1666667!
        Me.Text1139.Width = 0.375!
        ' 
        ' Text1140
        ' 
        Me.Text1140.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1140.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1140.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1140.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1140.Height = 0.1666667!
        Me.Text1140.Left = 2.0!
        Me.Text1140.Name = "Text1140"
        Me.Text1140.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text1140.Tag = "Position=1"
        Me.Text1140.Text = Nothing
        Me.Text1140.Top = 0.3333333!
        Me.Text1140.Width = 0.375!
        ' 
        ' Text1141
        ' 
        Me.Text1141.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1141.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1141.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1141.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1141.Height = 0.1666667!
        Me.Text1141.Left = 2.0!
        Me.Text1141.Name = "Text1141"
        Me.Text1141.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text1141.Tag = "Position=1"
        Me.Text1141.Text = Nothing
        Me.Text1141.Top = 0.5!
        Me.Text1141.Width = 0.375!
        ' 
        ' Text1142
        ' 
        Me.Text1142.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1142.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1142.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1142.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text1142.Height = 0.1666667!
        Me.Text1142.Left = 2.0!
        Me.Text1142.Name = "Text1142"
        Me.Text1142.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text1142.Tag = "Position=1"
        Me.Text1142.Text = Nothing
        Me.Text1142.Top = 0.6666667!
        Me.Text1142.Width = 0.375!
        ' 
        ' Box1145
        ' 
        Me.Box1145.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1145.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1145.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1145.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1145.Height = 0.1666667!
        Me.Box1145.Left = 2.0!
        Me.Box1145.LineWeight = 0!
        Me.Box1145.Name = "Box1145"
        Me.Box1145.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1145.Tag = ""
        Me.Box1145.Top = 0.0!
        Me.Box1145.Width = 0.375!
        ' 
        ' Box1146
        ' 
        Me.Box1146.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1146.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1146.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1146.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1146.Height = 0.1666667!
        Me.Box1146.Left = 2.0!
        Me.Box1146.LineWeight = 0!
        Me.Box1146.Name = "Box1146"
        Me.Box1146.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1146.Tag = ""
        Me.Box1146.Top = 0.1666667!
        Me.Box1146.Width = 0.375!
        ' 
        ' Box1147
        ' 
        Me.Box1147.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1147.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1147.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1147.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1147.Height = 0.1666667!
        Me.Box1147.Left = 2.0!
        Me.Box1147.LineWeight = 0!
        Me.Box1147.Name = "Box1147"
        Me.Box1147.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1147.Tag = ""
        Me.Box1147.Top = 0.3333333!
        Me.Box1147.Width = 0.375!
        ' 
        ' Box1148
        ' 
        Me.Box1148.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1148.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1148.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1148.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1148.Height = 0.1666667!
        Me.Box1148.Left = 2.0!
        Me.Box1148.LineWeight = 0!
        Me.Box1148.Name = "Box1148"
        Me.Box1148.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1148.Tag = ""
        Me.Box1148.Top = 0.5!
        Me.Box1148.Width = 0.375!
        ' 
        ' Box1149
        ' 
        Me.Box1149.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1149.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1149.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1149.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1149.Height = 0.1666667!
        Me.Box1149.Left = 2.0!
        Me.Box1149.LineWeight = 0!
        Me.Box1149.Name = "Box1149"
        Me.Box1149.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box1149.Tag = ""
        Me.Box1149.Top = 0.6666667!
        Me.Box1149.Width = 0.375!
        ' 
        ' tot0
        ' 
        Me.tot0.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot0.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot0.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot0.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot0.DataField = "Count_700"
        Me.tot0.Height = 0.1666667!
        Me.tot0.Left = 1.999583!
        Me.tot0.Name = "tot0"
        Me.tot0.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot0.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot0.SummaryGroup = "TypeIDHeader"
        Me.tot0.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot0.Tag = "Position=0"
        Me.tot0.Text = "Count_700"
        Me.tot0.Top = 0.8330001!
        Me.tot0.Width = 0.375!
        ' 
        ' tot1
        ' 
        Me.tot1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot1.DataField = "Count_730"
        Me.tot1.Height = 0.1666667!
        Me.tot1.Left = 2.374583!
        Me.tot1.Name = "tot1"
        Me.tot1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot1.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot1.SummaryGroup = "TypeIDHeader"
        Me.tot1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot1.Tag = "Position=1"
        Me.tot1.Text = "Count_730"
        Me.tot1.Top = 0.8330001!
        Me.tot1.Width = 0.385417!
        ' 
        ' tot2
        ' 
        Me.tot2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot2.DataField = "Count_800"
        Me.tot2.Height = 0.1666667!
        Me.tot2.Left = 2.76!
        Me.tot2.Name = "tot2"
        Me.tot2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot2.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot2.SummaryGroup = "TypeIDHeader"
        Me.tot2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot2.Tag = "Position=2"
        Me.tot2.Text = "Count_800"
        Me.tot2.Top = 0.8330001!
        Me.tot2.Width = 0.375!
        ' 
        ' tot3
        ' 
        Me.tot3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot3.DataField = "Count_830"
        Me.tot3.Height = 0.1666667!
        Me.tot3.Left = 3.135!
        Me.tot3.Name = "tot3"
        Me.tot3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot3.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot3.SummaryGroup = "TypeIDHeader"
        Me.tot3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot3.Tag = "Position=3"
        Me.tot3.Text = "Count_830"
        Me.tot3.Top = 0.8330001!
        Me.tot3.Width = 0.375!
        ' 
        ' tot4
        ' 
        Me.tot4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot4.DataField = "Count_900"
        Me.tot4.Height = 0.1666667!
        Me.tot4.Left = 3.51!
        Me.tot4.Name = "tot4"
        Me.tot4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot4.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot4.SummaryGroup = "TypeIDHeader"
        Me.tot4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot4.Tag = "Position=4"
        Me.tot4.Text = "Count_900"
        Me.tot4.Top = 0.8330001!
        Me.tot4.Width = 0.375!
        ' 
        ' tot5
        ' 
        Me.tot5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot5.DataField = "Count_930"
        Me.tot5.Height = 0.1666667!
        Me.tot5.Left = 3.885!
        Me.tot5.Name = "tot5"
        Me.tot5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot5.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot5.SummaryGroup = "TypeIDHeader"
        Me.tot5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot5.Tag = "Position=5"
        Me.tot5.Text = "Count_930"
        Me.tot5.Top = 0.8330001!
        Me.tot5.Width = 0.375!
        ' 
        ' tot6
        ' 
        Me.tot6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot6.DataField = "Count_1000"
        Me.tot6.Height = 0.1666667!
        Me.tot6.Left = 4.26!
        Me.tot6.Name = "tot6"
        Me.tot6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot6.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot6.SummaryGroup = "TypeIDHeader"
        Me.tot6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot6.Tag = "Position=6"
        Me.tot6.Text = "Count_1000"
        Me.tot6.Top = 0.8330001!
        Me.tot6.Width = 0.375!
        ' 
        ' tot7
        ' 
        Me.tot7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot7.DataField = "Count_1030"
        Me.tot7.Height = 0.1666667!
        Me.tot7.Left = 4.635!
        Me.tot7.Name = "tot7"
        Me.tot7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot7.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot7.SummaryGroup = "TypeIDHeader"
        Me.tot7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot7.Tag = "Position=7"
        Me.tot7.Text = "Count_1030"
        Me.tot7.Top = 0.8330001!
        Me.tot7.Width = 0.375!
        ' 
        ' tot8
        ' 
        Me.tot8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot8.DataField = "Count_1100"
        Me.tot8.Height = 0.1666667!
        Me.tot8.Left = 5.01!
        Me.tot8.Name = "tot8"
        Me.tot8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot8.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot8.SummaryGroup = "TypeIDHeader"
        Me.tot8.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot8.Tag = "Position=8"
        Me.tot8.Text = "Count_1100"
        Me.tot8.Top = 0.8330001!
        Me.tot8.Width = 0.375!
        ' 
        ' tot9
        ' 
        Me.tot9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot9.DataField = "Count_1130"
        Me.tot9.Height = 0.1666667!
        Me.tot9.Left = 5.385!
        Me.tot9.Name = "tot9"
        Me.tot9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot9.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot9.SummaryGroup = "TypeIDHeader"
        Me.tot9.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot9.Tag = "Position=9"
        Me.tot9.Text = "Count_1130"
        Me.tot9.Top = 0.8330001!
        Me.tot9.Width = 0.375!
        ' 
        ' tot10
        ' 
        Me.tot10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot10.DataField = "Count_1200"
        Me.tot10.Height = 0.1666667!
        Me.tot10.Left = 5.76!
        Me.tot10.Name = "tot10"
        Me.tot10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot10.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot10.SummaryGroup = "TypeIDHeader"
        Me.tot10.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot10.Tag = "Position=10"
        Me.tot10.Text = "Count_1200"
        Me.tot10.Top = 0.8330001!
        Me.tot10.Width = 0.3854167!
        ' 
        ' tot11
        ' 
        Me.tot11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot11.DataField = "Count_1230"
        Me.tot11.Height = 0.1666667!
        Me.tot11.Left = 6.145417!
        Me.tot11.Name = "tot11"
        Me.tot11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot11.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot11.SummaryGroup = "TypeIDHeader"
        Me.tot11.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot11.Tag = "Position=11"
        Me.tot11.Text = "Count_1230"
        Me.tot11.Top = 0.8330001!
        Me.tot11.Width = 0.375!
        ' 
        ' tot12
        ' 
        Me.tot12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot12.DataField = "Count_1300"
        Me.tot12.Height = 0.1666667!
        Me.tot12.Left = 6.51!
        Me.tot12.Name = "tot12"
        Me.tot12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot12.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot12.SummaryGroup = "TypeIDHeader"
        Me.tot12.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot12.Tag = "Position=12"
        Me.tot12.Text = "Count_1300"
        Me.tot12.Top = 0.8330001!
        Me.tot12.Width = 0.375!
        ' 
        ' tot13
        ' 
        Me.tot13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot13.DataField = "Count_1330"
        Me.tot13.Height = 0.1666667!
        Me.tot13.Left = 6.885!
        Me.tot13.Name = "tot13"
        Me.tot13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot13.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.tot13.SummaryGroup = "TypeIDHeader"
        Me.tot13.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.tot13.Tag = "Position=13"
        Me.tot13.Text = "Count_1330"
        Me.tot13.Top = 0.8330001!
        Me.tot13.Width = 0.375!
        ' 
        ' tot14
        ' 
        Me.tot14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.tot14.DataField = "Count_1400"
        Me.tot14.Height = 0.1666667!
        Me.tot14.Left = 7.26!
        Me.tot14.Name = "tot14"
        Me.tot14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.tot14.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count

    End Sub

End Class
