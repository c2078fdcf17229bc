Partial Public Class AttendanceSheetReport_BrileBex
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'txtRangeC3
        '
        Me.txtRangeC3.Height = 0.4583333!
        Me.txtRangeC3.Left = 2.916667!
        Me.txtRangeC3.Name = "txtRangeC3"
        Me.txtRangeC3.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeC3.Tag = ""
        Me.txtRangeC3.Text = Nothing
        Me.txtRangeC3.Top = 3.291667!
        Me.txtRangeC3.Width = 0.9583333!
        '
        'txtRangeC4
        '
        Me.txtRangeC4.Height = 0.4583333!
        Me.txtRangeC4.Left = 3.875!
        Me.txtRangeC4.Name = "txtRangeC4"
        Me.txtRangeC4.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeC4.Tag = ""
        Me.txtRangeC4.Text = Nothing
        Me.txtRangeC4.Top = 3.291667!
        Me.txtRangeC4.Width = 0.9583333!
        '
        'txtRangeC5
        '
        Me.txtRangeC5.Height = 0.4583333!
        Me.txtRangeC5.Left = 4.833333!
        Me.txtRangeC5.Name = "txtRangeC5"
        Me.txtRangeC5.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeC5.Tag = ""
        Me.txtRangeC5.Text = Nothing
        Me.txtRangeC5.Top = 3.291667!
        Me.txtRangeC5.Width = 0.9583333!
        '
        'txtRangeC6
        '
        Me.txtRangeC6.Height = 0.4583333!
        Me.txtRangeC6.Left = 5.791667!
        Me.txtRangeC6.Name = "txtRangeC6"
        Me.txtRangeC6.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeC6.Tag = ""
        Me.txtRangeC6.Text = Nothing
        Me.txtRangeC6.Top = 3.291667!
        Me.txtRangeC6.Width = 0.9583333!
        '
        'txtRangeC7
        '
        Me.txtRangeC7.Height = 0.4583333!
        Me.txtRangeC7.Left = 6.75!
        Me.txtRangeC7.Name = "txtRangeC7"
        Me.txtRangeC7.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeC7.Tag = ""
        Me.txtRangeC7.Text = Nothing
        Me.txtRangeC7.Top = 3.291667!
        Me.txtRangeC7.Width = 0.9583333!
        '
        'Label40
        '
        Me.Label40.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Height = 0.4166667!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.0!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label40.Tag = ""
        Me.Label40.Text = "Contract" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hours"
        Me.Label40.Top = 3.125!
        Me.Label40.Width = 1.0!
        '
        'txtHoursC1
        '
        Me.txtHoursC1.Height = 0.1666667!
        Me.txtHoursC1.Left = 1.25!
        Me.txtHoursC1.Name = "txtHoursC1"
        Me.txtHoursC1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursC1.Tag = ""
        Me.txtHoursC1.Text = Nothing
        Me.txtHoursC1.Top = 3.125!
        Me.txtHoursC1.Width = 0.4583333!
        '
        'txtHoursC2
        '
        Me.txtHoursC2.Height = 0.1666667!
        Me.txtHoursC2.Left = 2.208333!
        Me.txtHoursC2.Name = "txtHoursC2"
        Me.txtHoursC2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursC2.Tag = ""
        Me.txtHoursC2.Text = Nothing
        Me.txtHoursC2.Top = 3.125!
        Me.txtHoursC2.Width = 0.4583333!
        '
        'txtHoursC3
        '
        Me.txtHoursC3.Height = 0.1666667!
        Me.txtHoursC3.Left = 3.166667!
        Me.txtHoursC3.Name = "txtHoursC3"
        Me.txtHoursC3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursC3.Tag = ""
        Me.txtHoursC3.Text = Nothing
        Me.txtHoursC3.Top = 3.125!
        Me.txtHoursC3.Width = 0.4583333!
        '
        'txtHoursC4
        '
        Me.txtHoursC4.Height = 0.1666667!
        Me.txtHoursC4.Left = 4.125!
        Me.txtHoursC4.Name = "txtHoursC4"
        Me.txtHoursC4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursC4.Tag = ""
        Me.txtHoursC4.Text = Nothing
        Me.txtHoursC4.Top = 3.125!
        Me.txtHoursC4.Width = 0.4583333!
        '
        'txtHoursC5
        '
        Me.txtHoursC5.Height = 0.1666667!
        Me.txtHoursC5.Left = 5.083333!
        Me.txtHoursC5.Name = "txtHoursC5"
        Me.txtHoursC5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursC5.Tag = ""
        Me.txtHoursC5.Text = Nothing
        Me.txtHoursC5.Top = 3.125!
        Me.txtHoursC5.Width = 0.4583333!
        '
        'txtHoursC6
        '
        Me.txtHoursC6.Height = 0.1666667!
        Me.txtHoursC6.Left = 6.041667!
        Me.txtHoursC6.Name = "txtHoursC6"
        Me.txtHoursC6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursC6.Tag = ""
        Me.txtHoursC6.Text = Nothing
        Me.txtHoursC6.Top = 3.125!
        Me.txtHoursC6.Width = 0.4583333!
        '
        'txtHoursC7
        '
        Me.txtHoursC7.Height = 0.1666667!
        Me.txtHoursC7.Left = 7.0!
        Me.txtHoursC7.Name = "txtHoursC7"
        Me.txtHoursC7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursC7.Tag = ""
        Me.txtHoursC7.Text = Nothing
        Me.txtHoursC7.Top = 3.125!
        Me.txtHoursC7.Width = 0.4583333!
        '
        'txtRangeD1
        '
        Me.txtRangeD1.Height = 0.4583333!
        Me.txtRangeD1.Left = 1.0!
        Me.txtRangeD1.Name = "txtRangeD1"
        Me.txtRangeD1.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeD1.Tag = ""
        Me.txtRangeD1.Text = Nothing
        Me.txtRangeD1.Top = 4.125!
        Me.txtRangeD1.Width = 0.9583333!
        '
        'txtRangeD2
        '
        Me.txtRangeD2.Height = 0.4583333!
        Me.txtRangeD2.Left = 1.958333!
        Me.txtRangeD2.Name = "txtRangeD2"
        Me.txtRangeD2.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeD2.Tag = ""
        Me.txtRangeD2.Text = Nothing
        Me.txtRangeD2.Top = 4.125!
        Me.txtRangeD2.Width = 0.9583333!
        '
        'txtRangeD3
        '
        Me.txtRangeD3.Height = 0.4583333!
        Me.txtRangeD3.Left = 2.916667!
        Me.txtRangeD3.Name = "txtRangeD3"
        Me.txtRangeD3.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeD3.Tag = ""
        Me.txtRangeD3.Text = Nothing
        Me.txtRangeD3.Top = 4.125!
        Me.txtRangeD3.Width = 0.9583333!
        '
        'txtRangeD4
        '
        Me.txtRangeD4.Height = 0.4583333!
        Me.txtRangeD4.Left = 3.875!
        Me.txtRangeD4.Name = "txtRangeD4"
        Me.txtRangeD4.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeD4.Tag = ""
        Me.txtRangeD4.Text = Nothing
        Me.txtRangeD4.Top = 4.125!
        Me.txtRangeD4.Width = 0.9583333!
        '
        'txtRangeD5
        '
        Me.txtRangeD5.Height = 0.4583333!
        Me.txtRangeD5.Left = 4.833333!
        Me.txtRangeD5.Name = "txtRangeD5"
        Me.txtRangeD5.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeD5.Tag = ""
        Me.txtRangeD5.Text = Nothing
        Me.txtRangeD5.Top = 4.125!
        Me.txtRangeD5.Width = 0.9583333!
        '
        'txtRangeD6
        '
        Me.txtRangeD6.Height = 0.4583333!
        Me.txtRangeD6.Left = 5.791667!
        Me.txtRangeD6.Name = "txtRangeD6"
        Me.txtRangeD6.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeD6.Tag = ""
        Me.txtRangeD6.Text = Nothing
        Me.txtRangeD6.Top = 4.125!
        Me.txtRangeD6.Width = 0.9583333!
        '
        'txtRangeD7
        '
        Me.txtRangeD7.Height = 0.4583333!
        Me.txtRangeD7.Left = 6.75!
        Me.txtRangeD7.Name = "txtRangeD7"
        Me.txtRangeD7.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeD7.Tag = ""
        Me.txtRangeD7.Text = Nothing
        Me.txtRangeD7.Top = 4.125!
        Me.txtRangeD7.Width = 0.9583333!
        '
        'Label56
        '
        Me.Label56.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Height = 0.4166667!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 0.0!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label56.Tag = ""
        Me.Label56.Text = "Contract" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hours"
        Me.Label56.Top = 3.958333!
        Me.Label56.Width = 1.0!
        '
        'txtHoursD1
        '
        Me.txtHoursD1.Height = 0.1666667!
        Me.txtHoursD1.Left = 1.25!
        Me.txtHoursD1.Name = "txtHoursD1"
        Me.txtHoursD1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursD1.Tag = ""
        Me.txtHoursD1.Text = Nothing
        Me.txtHoursD1.Top = 3.958333!
        Me.txtHoursD1.Width = 0.4583333!
        '
        'txtHoursD2
        '
        Me.txtHoursD2.Height = 0.1666667!
        Me.txtHoursD2.Left = 2.208333!
        Me.txtHoursD2.Name = "txtHoursD2"
        Me.txtHoursD2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursD2.Tag = ""
        Me.txtHoursD2.Text = Nothing
        Me.txtHoursD2.Top = 3.958333!
        Me.txtHoursD2.Width = 0.4583333!
        '
        'txtHoursD3
        '
        Me.txtHoursD3.Height = 0.1666667!
        Me.txtHoursD3.Left = 3.166667!
        Me.txtHoursD3.Name = "txtHoursD3"
        Me.txtHoursD3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursD3.Tag = ""
        Me.txtHoursD3.Text = Nothing
        Me.txtHoursD3.Top = 3.958333!
        Me.txtHoursD3.Width = 0.4583333!
        '
        'txtHoursD4
        '
        Me.txtHoursD4.Height = 0.1666667!
        Me.txtHoursD4.Left = 4.125!
        Me.txtHoursD4.Name = "txtHoursD4"
        Me.txtHoursD4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursD4.Tag = ""
        Me.txtHoursD4.Text = Nothing
        Me.txtHoursD4.Top = 3.958333!
        Me.txtHoursD4.Width = 0.4583333!
        '
        'txtHoursD5
        '
        Me.txtHoursD5.Height = 0.1666667!
        Me.txtHoursD5.Left = 5.083333!
        Me.txtHoursD5.Name = "txtHoursD5"
        Me.txtHoursD5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursD5.Tag = ""
        Me.txtHoursD5.Text = Nothing
        Me.txtHoursD5.Top = 3.958333!
        Me.txtHoursD5.Width = 0.4583333!
        '
        'txtHoursD6
        '
        Me.txtHoursD6.Height = 0.1666667!
        Me.txtHoursD6.Left = 6.041667!
        Me.txtHoursD6.Name = "txtHoursD6"
        Me.txtHoursD6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursD6.Tag = ""
        Me.txtHoursD6.Text = Nothing
        Me.txtHoursD6.Top = 3.958333!
        Me.txtHoursD6.Width = 0.4583333!
        '
        'txtHoursD7
        '
        Me.txtHoursD7.Height = 0.1666667!
        Me.txtHoursD7.Left = 7.0!
        Me.txtHoursD7.Name = "txtHoursD7"
        Me.txtHoursD7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursD7.Tag = ""
        Me.txtHoursD7.Text = Nothing
        Me.txtHoursD7.Top = 3.958333!
        Me.txtHoursD7.Width = 0.4583333!
        '
        'txtRangeE1
        '
        Me.txtRangeE1.Height = 0.4583333!
        Me.txtRangeE1.Left = 1.0!
        Me.txtRangeE1.Name = "txtRangeE1"
        Me.txtRangeE1.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeE1.Tag = ""
        Me.txtRangeE1.Text = Nothing
        Me.txtRangeE1.Top = 4.958333!
        Me.txtRangeE1.Width = 0.9583333!
        '
        'txtRangeE2
        '
        Me.txtRangeE2.Height = 0.4583333!
        Me.txtRangeE2.Left = 1.958333!
        Me.txtRangeE2.Name = "txtRangeE2"
        Me.txtRangeE2.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeE2.Tag = ""
        Me.txtRangeE2.Text = Nothing
        Me.txtRangeE2.Top = 4.958333!
        Me.txtRangeE2.Width = 0.9583333!
        '
        'txtRangeE3
        '
        Me.txtRangeE3.Height = 0.4583333!
        Me.txtRangeE3.Left = 2.916667!
        Me.txtRangeE3.Name = "txtRangeE3"
        Me.txtRangeE3.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeE3.Tag = ""
        Me.txtRangeE3.Text = Nothing
        Me.txtRangeE3.Top = 4.958333!
        Me.txtRangeE3.Width = 0.9583333!
        '
        'txtRangeE4
        '
        Me.txtRangeE4.Height = 0.4583333!
        Me.txtRangeE4.Left = 3.875!
        Me.txtRangeE4.Name = "txtRangeE4"
        Me.txtRangeE4.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeE4.Tag = ""
        Me.txtRangeE4.Text = Nothing
        Me.txtRangeE4.Top = 4.958333!
        Me.txtRangeE4.Width = 0.9583333!
        '
        'txtRangeE5
        '
        Me.txtRangeE5.Height = 0.4583333!
        Me.txtRangeE5.Left = 4.833333!
        Me.txtRangeE5.Name = "txtRangeE5"
        Me.txtRangeE5.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeE5.Tag = ""
        Me.txtRangeE5.Text = Nothing
        Me.txtRangeE5.Top = 4.958333!
        Me.txtRangeE5.Width = 0.9583333!
        '
        'txtRangeE6
        '
        Me.txtRangeE6.Height = 0.4583333!
        Me.txtRangeE6.Left = 5.791667!
        Me.txtRangeE6.Name = "txtRangeE6"
        Me.txtRangeE6.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeE6.Tag = ""
        Me.txtRangeE6.Text = Nothing
        Me.txtRangeE6.Top = 4.958333!
        Me.txtRangeE6.Width = 0.9583333!
        '
        'txtRangeE7
        '
        Me.txtRangeE7.Height = 0.4583333!
        Me.txtRangeE7.Left = 6.75!
        Me.txtRangeE7.Name = "txtRangeE7"
        Me.txtRangeE7.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeE7.Tag = ""
        Me.txtRangeE7.Text = Nothing
        Me.txtRangeE7.Top = 4.958333!
        Me.txtRangeE7.Width = 0.9583333!
        '
        'Label72
        '
        Me.Label72.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Height = 0.4166667!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.0!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label72.Tag = ""
        Me.Label72.Text = "Contract" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hours"
        Me.Label72.Top = 4.791667!
        Me.Label72.Width = 1.0!
        '
        'txtHoursE1
        '
        Me.txtHoursE1.Height = 0.1666667!
        Me.txtHoursE1.Left = 1.25!
        Me.txtHoursE1.Name = "txtHoursE1"
        Me.txtHoursE1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursE1.Tag = ""
        Me.txtHoursE1.Text = Nothing
        Me.txtHoursE1.Top = 4.791667!
        Me.txtHoursE1.Width = 0.4583333!
        '
        'txtHoursE2
        '
        Me.txtHoursE2.Height = 0.1666667!
        Me.txtHoursE2.Left = 2.208333!
        Me.txtHoursE2.Name = "txtHoursE2"
        Me.txtHoursE2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursE2.Tag = ""
        Me.txtHoursE2.Text = Nothing
        Me.txtHoursE2.Top = 4.791667!
        Me.txtHoursE2.Width = 0.4583333!
        '
        'txtHoursE3
        '
        Me.txtHoursE3.Height = 0.1666667!
        Me.txtHoursE3.Left = 3.166667!
        Me.txtHoursE3.Name = "txtHoursE3"
        Me.txtHoursE3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursE3.Tag = ""
        Me.txtHoursE3.Text = Nothing
        Me.txtHoursE3.Top = 4.791667!
        Me.txtHoursE3.Width = 0.4583333!
        '
        'txtHoursE4
        '
        Me.txtHoursE4.Height = 0.1666667!
        Me.txtHoursE4.Left = 4.125!
        Me.txtHoursE4.Name = "txtHoursE4"
        Me.txtHoursE4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursE4.Tag = ""
        Me.txtHoursE4.Text = Nothing
        Me.txtHoursE4.Top = 4.791667!
        Me.txtHoursE4.Width = 0.4583333!
        '
        'txtHoursE5
        '
        Me.txtHoursE5.Height = 0.1666667!
        Me.txtHoursE5.Left = 5.083333!
        Me.txtHoursE5.Name = "txtHoursE5"
        Me.txtHoursE5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursE5.Tag = ""
        Me.txtHoursE5.Text = Nothing
        Me.txtHoursE5.Top = 4.791667!
        Me.txtHoursE5.Width = 0.4583333!
        '
        'txtHoursE6
        '
        Me.txtHoursE6.Height = 0.1666667!
        Me.txtHoursE6.Left = 6.041667!
        Me.txtHoursE6.Name = "txtHoursE6"
        Me.txtHoursE6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursE6.Tag = ""
        Me.txtHoursE6.Text = Nothing
        Me.txtHoursE6.Top = 4.791667!
        Me.txtHoursE6.Width = 0.4583333!
        '
        'txtHoursE7
        '
        Me.txtHoursE7.Height = 0.1666667!
        Me.txtHoursE7.Left = 7.0!
        Me.txtHoursE7.Name = "txtHoursE7"
        Me.txtHoursE7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursE7.Tag = ""
        Me.txtHoursE7.Text = Nothing
        Me.txtHoursE7.Top = 4.791667!
        Me.txtHoursE7.Width = 0.4583333!
        '
        'txtRangeF1
        '
        Me.txtRangeF1.Height = 0.4583333!
        Me.txtRangeF1.Left = 1.0!
        Me.txtRangeF1.Name = "txtRangeF1"
        Me.txtRangeF1.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeF1.Tag = ""
        Me.txtRangeF1.Text = Nothing
        Me.txtRangeF1.Top = 5.791667!
        Me.txtRangeF1.Width = 0.9583333!
        '
        'txtRangeF2
        '
        Me.txtRangeF2.Height = 0.4583333!
        Me.txtRangeF2.Left = 1.958333!
        Me.txtRangeF2.Name = "txtRangeF2"
        Me.txtRangeF2.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeF2.Tag = ""
        Me.txtRangeF2.Text = Nothing
        Me.txtRangeF2.Top = 5.791667!
        Me.txtRangeF2.Width = 0.9583333!
        '
        'txtRangeF3
        '
        Me.txtRangeF3.Height = 0.4583333!
        Me.txtRangeF3.Left = 2.916667!
        Me.txtRangeF3.Name = "txtRangeF3"
        Me.txtRangeF3.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeF3.Tag = ""
        Me.txtRangeF3.Text = Nothing
        Me.txtRangeF3.Top = 5.791667!
        Me.txtRangeF3.Width = 0.9583333!
        '
        'txtRangeF4
        '
        Me.txtRangeF4.Height = 0.4583333!
        Me.txtRangeF4.Left = 3.875!
        Me.txtRangeF4.Name = "txtRangeF4"
        Me.txtRangeF4.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeF4.Tag = ""
        Me.txtRangeF4.Text = Nothing
        Me.txtRangeF4.Top = 5.791667!
        Me.txtRangeF4.Width = 0.9583333!
        '
        'txtRangeF5
        '
        Me.txtRangeF5.Height = 0.4583333!
        Me.txtRangeF5.Left = 4.833333!
        Me.txtRangeF5.Name = "txtRangeF5"
        Me.txtRangeF5.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeF5.Tag = ""
        Me.txtRangeF5.Text = Nothing
        Me.txtRangeF5.Top = 5.791667!
        Me.txtRangeF5.Width = 0.9583333!
        '
        'txtRangeF6
        '
        Me.txtRangeF6.Height = 0.4583333!
        Me.txtRangeF6.Left = 5.791667!
        Me.txtRangeF6.Name = "txtRangeF6"
        Me.txtRangeF6.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeF6.Tag = ""
        Me.txtRangeF6.Text = Nothing
        Me.txtRangeF6.Top = 5.791667!
        Me.txtRangeF6.Width = 0.9583333!
        '
        'txtRangeF7
        '
        Me.txtRangeF7.Height = 0.4583333!
        Me.txtRangeF7.Left = 6.75!
        Me.txtRangeF7.Name = "txtRangeF7"
        Me.txtRangeF7.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt; font-we" &
    "ight: bold; text-align: center"
        Me.txtRangeF7.Tag = ""
        Me.txtRangeF7.Text = Nothing
        Me.txtRangeF7.Top = 5.791667!
        Me.txtRangeF7.Width = 0.9583333!
        '
        'Label88
        '
        Me.Label88.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Height = 0.4166667!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 0.0!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label88.Tag = ""
        Me.Label88.Text = "Contract" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hours"
        Me.Label88.Top = 5.625!
        Me.Label88.Width = 1.0!
        '
        'txtHoursF1
        '
        Me.txtHoursF1.Height = 0.1666667!
        Me.txtHoursF1.Left = 1.25!
        Me.txtHoursF1.Name = "txtHoursF1"
        Me.txtHoursF1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursF1.Tag = ""
        Me.txtHoursF1.Text = Nothing
        Me.txtHoursF1.Top = 5.625!
        Me.txtHoursF1.Width = 0.4583333!
        '
        'txtHoursF2
        '
        Me.txtHoursF2.Height = 0.1666667!
        Me.txtHoursF2.Left = 2.208333!
        Me.txtHoursF2.Name = "txtHoursF2"
        Me.txtHoursF2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursF2.Tag = ""
        Me.txtHoursF2.Text = Nothing
        Me.txtHoursF2.Top = 5.625!
        Me.txtHoursF2.Width = 0.4583333!
        '
        'txtHoursF3
        '
        Me.txtHoursF3.Height = 0.1666667!
        Me.txtHoursF3.Left = 3.166667!
        Me.txtHoursF3.Name = "txtHoursF3"
        Me.txtHoursF3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursF3.Tag = ""
        Me.txtHoursF3.Text = Nothing
        Me.txtHoursF3.Top = 5.625!
        Me.txtHoursF3.Width = 0.4583333!
        '
        'txtHoursF4
        '
        Me.txtHoursF4.Height = 0.1666667!
        Me.txtHoursF4.Left = 4.125!
        Me.txtHoursF4.Name = "txtHoursF4"
        Me.txtHoursF4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursF4.Tag = ""
        Me.txtHoursF4.Text = Nothing
        Me.txtHoursF4.Top = 5.625!
        Me.txtHoursF4.Width = 0.4583333!
        '
        'txtHoursF5
        '
        Me.txtHoursF5.Height = 0.1666667!
        Me.txtHoursF5.Left = 5.083333!
        Me.txtHoursF5.Name = "txtHoursF5"
        Me.txtHoursF5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursF5.Tag = ""
        Me.txtHoursF5.Text = Nothing
        Me.txtHoursF5.Top = 5.625!
        Me.txtHoursF5.Width = 0.4583333!
        '
        'txtHoursF6
        '
        Me.txtHoursF6.Height = 0.1666667!
        Me.txtHoursF6.Left = 6.041667!
        Me.txtHoursF6.Name = "txtHoursF6"
        Me.txtHoursF6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursF6.Tag = ""
        Me.txtHoursF6.Text = Nothing
        Me.txtHoursF6.Top = 5.625!
        Me.txtHoursF6.Width = 0.4583333!
        '
        'txtHoursF7
        '
        Me.txtHoursF7.Height = 0.1666667!
        Me.txtHoursF7.Left = 7.0!
        Me.txtHoursF7.Name = "txtHoursF7"
        Me.txtHoursF7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-align: le" &
    "ft"
        Me.txtHoursF7.Tag = ""
        Me.txtHoursF7.Text = Nothing
        Me.txtHoursF7.Top = 5.625!
        Me.txtHoursF7.Width = 0.4583333!
        '
        'Label113
        '
        Me.Label113.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Height = 0.1875!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 7.791667!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label113.Tag = ""
        Me.Label113.Text = "ENROLLMENT"
        Me.Label113.Top = 2.489583!
        Me.Label113.Width = 2.583333!
        '
        'Label105
        '
        Me.Label105.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label105.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label105.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label105.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label105.Height = 0.375!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 0.0!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label105.Tag = ""
        Me.Label105.Text = " "
        Me.Label105.Top = 1.083333!
        Me.Label105.Width = 1.0!
        '
        'Label106
        '
        Me.Label106.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label106.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label106.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label106.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label106.Height = 0.375!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 1.0!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label106.Tag = ""
        Me.Label106.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SUNDAY"
        Me.Label106.Top = 1.083333!
        Me.Label106.Width = 0.9583333!
        '
        'Label107
        '
        Me.Label107.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label107.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label107.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label107.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label107.Height = 0.375!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 1.958333!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label107.Tag = ""
        Me.Label107.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MONDAY"
        Me.Label107.Top = 1.083333!
        Me.Label107.Width = 0.9583333!
        '
        'Label108
        '
        Me.Label108.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label108.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label108.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label108.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label108.Height = 0.375!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 2.916667!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label108.Tag = ""
        Me.Label108.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TUESDAY"
        Me.Label108.Top = 1.083333!
        Me.Label108.Width = 0.9583333!
        '
        'Label109
        '
        Me.Label109.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label109.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label109.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label109.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label109.Height = 0.375!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 3.875!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label109.Tag = ""
        Me.Label109.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WEDNESDAY"
        Me.Label109.Top = 1.083333!
        Me.Label109.Width = 0.9583333!
        '
        'Label110
        '
        Me.Label110.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label110.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label110.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label110.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label110.Height = 0.375!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 4.833333!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label110.Tag = ""
        Me.Label110.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THURSDAY"
        Me.Label110.Top = 1.083333!
        Me.Label110.Width = 0.9583333!
        '
        'Label111
        '
        Me.Label111.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label111.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label111.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label111.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label111.Height = 0.375!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 5.791667!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label111.Tag = ""
        Me.Label111.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FRIDAY"
        Me.Label111.Top = 1.083333!
        Me.Label111.Width = 0.9583333!
        '
        'Label112
        '
        Me.Label112.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label112.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label112.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label112.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label112.Height = 0.375!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 6.75!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label112.Tag = ""
        Me.Label112.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SATURDAY"
        Me.Label112.Top = 1.083333!
        Me.Label112.Width = 0.9583333!
        '
        'Label119
        '
        Me.Label119.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label119.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label119.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label119.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    End Sub

End Class
