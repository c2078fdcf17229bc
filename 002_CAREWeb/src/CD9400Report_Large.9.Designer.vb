Partial Public Class CD9400Report_Large
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CD9400Report_Large))
        Me.TextBox30.Text = Nothing
        Me.TextBox30.Top = 0!
        Me.TextBox30.Width = 0.125!
        Me.TextBox31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox31.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox31.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox31.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox31.Height = 0.2083333!
        Me.TextBox31.Left = 6.25!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox31.Tag = ""
        Me.TextBox31.Text = Nothing
        Me.TextBox31.Top = 0!
        Me.TextBox31.Width = 0.125!
        Me.TextBox32.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.Height = 0.2083333!
        Me.TextBox32.Left = 6.375!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox32.Tag = ""
        Me.TextBox32.Text = Nothing
        Me.TextBox32.Top = 0!
        Me.TextBox32.Width = 0.125!
        Me.TextBox33.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox33.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox33.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox33.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox33.Height = 0.2083333!
        Me.TextBox33.Left = 6.5!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox33.Tag = ""
        Me.TextBox33.Text = Nothing
        Me.TextBox33.Top = 0!
        Me.TextBox33.Width = 0.125!
        Me.TextBox34.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.Height = 0.2083333!
        Me.TextBox34.Left = 6.625!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox34.Tag = ""
        Me.TextBox34.Text = Nothing
        Me.TextBox34.Top = 0!
        Me.TextBox34.Width = 0.125!
        Me.TextBox35.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox35.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox35.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox35.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox35.Height = 0.2083333!
        Me.TextBox35.Left = 6.75!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox35.Tag = ""
        Me.TextBox35.Text = Nothing
        Me.TextBox35.Top = 0!
        Me.TextBox35.Width = 0.125!
        Me.TextBox36.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox36.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox36.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox36.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox36.Height = 0.2083333!
        Me.TextBox36.Left = 6.875!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox36.Tag = ""
        Me.TextBox36.Text = Nothing
        Me.TextBox36.Top = 0!
        Me.TextBox36.Width = 0.125!
        Me.TextBox37.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox37.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox37.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox37.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox37.DataField = "AmountReceived1"
        Me.TextBox37.Height = 0.2083333!
        Me.TextBox37.Left = 3.083333!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.OutputFormat = resources.GetString("TextBox37.OutputFormat")
        Me.TextBox37.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.TextBox37.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox37.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox37.Tag = ""
        Me.TextBox37.Text = "AmountReceived1"
        Me.TextBox37.Top = 0!
        Me.TextBox37.Width = 0.375!
        Me.TextBox38.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox38.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox38.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox38.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox38.Height = 0.2083333!
        Me.TextBox38.Left = 3.458333!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox38.Tag = ""
        Me.TextBox38.Text = Nothing
        Me.TextBox38.Top = 0!
        Me.TextBox38.Width = 0.7083333!
        Me.TextBox39.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox39.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox39.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox39.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox39.Height = 0.2083333!
        Me.TextBox39.Left = 4.166667!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox39.Tag = ""
        Me.TextBox39.Text = Nothing
        Me.TextBox39.Top = 0!
        Me.TextBox39.Width = 0.125!
        Me.TextBox40.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox40.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox40.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox40.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox40.Height = 0.2083333!
        Me.TextBox40.Left = 4.291667!
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox40.Tag = ""
        Me.TextBox40.Text = Nothing
        Me.TextBox40.Top = 0!
        Me.TextBox40.Width = 0.125!
        Me.TextBox41.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.Height = 0.2083333!
        Me.TextBox41.Left = 4.416667!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox41.Tag = ""
        Me.TextBox41.Text = Nothing
        Me.TextBox41.Top = 0!
        Me.TextBox41.Width = 0.125!
        Me.TextBox42.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox42.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox42.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox42.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox42.Height = 0.2083333!
        Me.TextBox42.Left = 4.541667!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox42.Tag = ""
        Me.TextBox42.Text = Nothing
        Me.TextBox42.Top = 0!
        Me.TextBox42.Width = 0.125!
        Me.TextBox43.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox43.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox43.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox43.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox43.Height = 0.2083333!
        Me.TextBox43.Left = 4.666667!
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox43.Tag = ""
        Me.TextBox43.Text = Nothing
        Me.TextBox43.Top = 0!
        Me.TextBox43.Width = 0.125!
        Me.TextBox44.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox44.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox44.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox44.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox44.Height = 0.2083333!
        Me.TextBox44.Left = 4.791667!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox44.Tag = ""
        Me.TextBox44.Text = Nothing
        Me.TextBox44.Top = 0!
        Me.TextBox44.Width = 0.125!
        Me.TextBox45.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox45.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox45.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox45.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox45.Height = 0.2083333!
        Me.TextBox45.Left = 4.916667!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox45.Tag = ""
        Me.TextBox45.Text = Nothing
        Me.TextBox45.Top = 0!
        Me.TextBox45.Width = 0.125!
        Me.TextBox46.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox46.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox46.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox46.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox46.DataField = "GroupDesignation"
        Me.TextBox46.Height = 0.2083333!
        Me.TextBox46.Left = 1.5!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox46.Tag = ""
        Me.TextBox46.Text = "GroupDesignation"
        Me.TextBox46.Top = 0!
        Me.TextBox46.Width = 0.3333333!
        Me.TextBox47.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox47.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox47.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox47.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox47.Height = 0.2083333!
        Me.TextBox47.Left = 1.833333!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.OutputFormat = resources.GetString("TextBox47.OutputFormat")
        Me.TextBox47.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.TextBox47.Tag = ""
        Me.TextBox47.Text = Nothing
        Me.TextBox47.Top = 0!
        Me.TextBox47.Width = 0.375!
        Me.TextBox48.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox48.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox48.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox48.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox48.Height = 0.2083333!
        Me.TextBox48.Left = 2.208333!
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox48.Tag = ""
        Me.TextBox48.Text = Nothing
        Me.TextBox48.Top = 0!
        Me.TextBox48.Width = 0.125!
        Me.TextBox49.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox49.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox49.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox49.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox49.Height = 0.2083333!
        Me.TextBox49.Left = 2.333333!
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox49.Tag = ""
        Me.TextBox49.Text = Nothing
        Me.TextBox49.Top = 0!
        Me.TextBox49.Width = 0.125!
        Me.TextBox50.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox50.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox50.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox50.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox50.Height = 0.2083333!
        Me.TextBox50.Left = 2.458333!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox50.Tag = ""
        Me.TextBox50.Text = Nothing
        Me.TextBox50.Top = 0!
        Me.TextBox50.Width = 0.125!
        Me.TextBox51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox51.Height = 0.2083333!
        Me.TextBox51.Left = 2.583333!
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox51.Tag = ""
        Me.TextBox51.Text = Nothing
        Me.TextBox51.Top = 0!
        Me.TextBox51.Width = 0.125!
        Me.TextBox52.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox52.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox52.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox52.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox52.Height = 0.2083333!
        Me.TextBox52.Left = 2.708333!
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox52.Tag = ""
        Me.TextBox52.Text = Nothing
        Me.TextBox52.Top = 0!
        Me.TextBox52.Width = 0.125!
        Me.TextBox53.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox53.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox53.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox53.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox53.Height = 0.2083333!
        Me.TextBox53.Left = 2.833333!
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox53.Tag = ""
        Me.TextBox53.Text = Nothing
        Me.TextBox53.Top = 0!
        Me.TextBox53.Width = 0.125!
        Me.TextBox54.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox54.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox54.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox54.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox54.Height = 0.2083333!
        Me.TextBox54.Left = 2.958333!
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox54.Tag = ""
        Me.TextBox54.Text = Nothing
        Me.TextBox54.Top = 0!
        Me.TextBox54.Width = 0.125!
        Me.TextBox55.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox55.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox55.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox55.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox55.Height = 0.2083333!
        Me.TextBox55.Left = 12.0!
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox55.Tag = ""
        Me.TextBox55.Text = Nothing
        Me.TextBox55.Top = 0!
        Me.TextBox55.Width = 0.125!
        Me.TextBox56.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox56.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox56.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox56.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox56.Height = 0.2083333!
        Me.TextBox56.Left = 12.125!
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox56.Tag = ""
        Me.TextBox56.Text = Nothing
        Me.TextBox56.Top = 0!
        Me.TextBox56.Width = 0.125!
        Me.TextBox57.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox57.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox57.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox57.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox57.Height = 0.2083333!
        Me.TextBox57.Left = 12.25!
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox57.Tag = ""
        Me.TextBox57.Text = Nothing
        Me.TextBox57.Top = 0!
        Me.TextBox57.Width = 0.125!
        Me.TextBox58.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox58.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox58.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox58.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox58.Height = 0.2083333!
        Me.TextBox58.Left = 12.375!
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox58.Tag = ""
        Me.TextBox58.Text = Nothing
        Me.TextBox58.Top = 0!
        Me.TextBox58.Width = 0.125!
        Me.TextBox59.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox59.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox59.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox59.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox59.Height = 0.2083333!
        Me.TextBox59.Left = 12.5!
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox59.Tag = ""
        Me.TextBox59.Text = Nothing
        Me.TextBox59.Top = 0!
        Me.TextBox59.Width = 0.125!
        Me.TextBox60.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox60.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox60.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox60.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox60.Height = 0.2083333!
        Me.TextBox60.Left = 12.625!
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox60.Tag = ""
        Me.TextBox60.Text = Nothing
        Me.TextBox60.Top = 0!
        Me.TextBox60.Width = 0.125!
        Me.TextBox61.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox61.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox61.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox61.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox61.Height = 0.2083333!
        Me.TextBox61.Left = 12.75!
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.TextBox61.Tag = ""
        Me.TextBox61.Text = Nothing
        Me.TextBox61.Top = 0!
        Me.TextBox61.Width = 0.125!
        Me.TextBox62.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox62.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox62.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox62.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox62.DataField = "AmountReceived6"
        Me.TextBox62.Height = 0.2083333!
        Me.TextBox62.Left = 12.875!
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.OutputFormat = resources.GetString("TextBox62.OutputFormat")
        Me.TextBox62.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.TextBox62.SummaryGroup = "GroupDesignationHeader"
        Me.TextBox62.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox62.Tag = ""
        Me.TextBox62.Text = "AmountReceived6"
        Me.TextBox62.Top = 0!
        Me.TextBox62.Width = 0.375!
        Me.TextBox63.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox63.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox63.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox63.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox63.Height = 0.2083333!
        Me.TextBox63.Left = 13.25!
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox63.Tag = ""
        Me.TextBox63.Text = Nothing
        Me.TextBox63.Top = 0!
        Me.TextBox63.Width = 0.7083333!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.TextBox64, Me.txtSun1, Me.txtMon1, Me.txtTue1, Me.txtWed1, Me.txtThu1, Me.txtFri1, Me.txtSat1, Me.txtSun2, Me.txtMon2, Me.txtTue2, Me.txtWed2, Me.txtThu2, Me.txtFri2, Me.txtSat2, Me.txtSun3, Me.txtMon3, Me.txtTue3, Me.txtWed3, Me.txtThu3, Me.txtFri3, Me.txtSat3, Me.txtSun4, Me.txtMon4, Me.txtTue4, Me.txtWed4, Me.txtThu4, Me.txtFri4, Me.txtSat4, Me.txtSun5, Me.txtMon5, Me.txtTue5, Me.txtWed5, Me.txtThu5, Me.txtFri5, Me.txtSat5, Me.txtSun6, Me.txtMon6, Me.txtTue6, Me.txtWed6, Me.txtThu6, Me.txtFri6, Me.txtSat6, Me.txtSubTotalDaysOfAtt})
        Me.GroupFooter1.Height = 0.208!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Gainsboro
        Me.Shape1.Height = 0.208!
        Me.Shape1.Left = 0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 0!
        Me.Shape1.Width = 16.417!
        '
        'TextBox64
        '
        Me.TextBox64.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox64.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox64.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox64.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox64.Height = 0.208!
        Me.TextBox64.Left = 0!
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.TextBox64.Tag = ""
        Me.TextBox64.Text = "Present"
        Me.TextBox64.Top = 0!
        Me.TextBox64.Width = 1.25!
        '
        'txtSun1
        '
        Me.txtSun1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun1.DataField = "tSunday1"
        Me.txtSun1.Height = 0.208!
        Me.txtSun1.Left = 2.208!
        Me.txtSun1.Name = "txtSun1"
        Me.txtSun1.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtSun1.Tag = ""
        Me.txtSun1.Text = "Sun1"
        Me.txtSun1.Top = 0!
        Me.txtSun1.Width = 0.1250002!
        '
        'txtMon1
        '
        Me.txtMon1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon1.DataField = "tMonday1"
        Me.txtMon1.Height = 0.208!
        Me.txtMon1.Left = 2.333!
        Me.txtMon1.Name = "txtMon1"
        Me.txtMon1.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtMon1.Tag = ""
        Me.txtMon1.Text = "Mon1"
        Me.txtMon1.Top = 0!
        Me.txtMon1.Width = 0.125!
        '
        'txtTue1
        '
        Me.txtTue1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue1.DataField = "tTuesday1"
        Me.txtTue1.Height = 0.208!
        Me.txtTue1.Left = 2.458!
        Me.txtTue1.Name = "txtTue1"
        Me.txtTue1.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtTue1.Tag = ""
        Me.txtTue1.Text = "Tue1"
        Me.txtTue1.Top = 0!
        Me.txtTue1.Width = 0.125!
        '
        'txtWed1
        '
        Me.txtWed1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed1.DataField = "tWednesday1"
        Me.txtWed1.Height = 0.208!
        Me.txtWed1.Left = 2.583!
        Me.txtWed1.Name = "txtWed1"
        Me.txtWed1.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtWed1.Tag = ""
        Me.txtWed1.Text = "Wednesday1"
        Me.txtWed1.Top = 0!
        Me.txtWed1.Width = 0.125!
        '
        'txtThu1
        '
        Me.txtThu1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu1.DataField = "tThursday1"
        Me.txtThu1.Height = 0.208!
        Me.txtThu1.Left = 2.708!
        Me.txtThu1.Name = "txtThu1"
        Me.txtThu1.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtThu1.Tag = ""
        Me.txtThu1.Text = "Thu1"
        Me.txtThu1.Top = 0!
        Me.txtThu1.Width = 0.125!
        '
        'txtFri1
        '
        Me.txtFri1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri1.DataField = "tFriday1"
        Me.txtFri1.Height = 0.208!
        Me.txtFri1.Left = 2.833!
        Me.txtFri1.Name = "txtFri1"
        Me.txtFri1.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtFri1.Tag = ""
        Me.txtFri1.Text = "Fri1"
        Me.txtFri1.Top = 0!
        Me.txtFri1.Width = 0.125!
        '
        'txtSat1
        '
        Me.txtSat1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat1.DataField = "tSaturday1"
        Me.txtSat1.Height = 0.208!
        Me.txtSat1.Left = 2.958!
        Me.txtSat1.Name = "txtSat1"
        Me.txtSat1.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtSat1.Tag = ""
        Me.txtSat1.Text = "Sat1"
        Me.txtSat1.Top = 0!
        Me.txtSat1.Width = 0.125!
        '
        'txtSun2
        '
        Me.txtSun2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun2.DataField = "tSunday2"
        Me.txtSun2.Height = 0.208!
        Me.txtSun2.Left = 4.167!
        Me.txtSun2.Name = "txtSun2"
        Me.txtSun2.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtSun2.Tag = ""
        Me.txtSun2.Text = "Sun2"
        Me.txtSun2.Top = 0!
        Me.txtSun2.Width = 0.125!
        '
        'txtMon2
        '
        Me.txtMon2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    End Sub

End Class
