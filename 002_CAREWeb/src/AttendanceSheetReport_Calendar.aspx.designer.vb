Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing

Partial Public Class AttendanceSheetReport_Calendar
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtHoursC6
        '
        Me.txtHoursC6.Name = "txtHoursC6"
        Me.txtHoursC6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursC7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
        Me.txtHoursC7.Tag = ""
        Me.txtHoursC7.Text = Nothing
        Me.txtHoursC7.Top = 3.125!
        Me.txtHoursC7.Width = 0.4583333!
        '
        'Label48
        '
        Me.Label48.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Height = 0.4166667!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.0!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-style: italic; font-weight: normal; text-align: right"
        Me.Label48.Tag = ""
        Me.Label48.Text = "AUTHORIZED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HOURS USED"
        Me.Label48.Top = 3.541667!
        Me.Label48.Width = 1.0!
        '
        'txtRangeD1
        '
        Me.txtRangeD1.Height = 0.4583333!
        Me.txtRangeD1.Left = 1.0!
        Me.txtRangeD1.Name = "txtRangeD1"
        Me.txtRangeD1.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtRangeD2.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtRangeD3.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtRangeD4.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtRangeD5.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtRangeD6.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtRangeD7.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtHoursD1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursD2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursD3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursD4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursD5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursD6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursD7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
        Me.txtHoursD7.Tag = ""
        Me.txtHoursD7.Text = Nothing
        Me.txtHoursD7.Top = 3.958333!
        Me.txtHoursD7.Width = 0.4583333!
        '
        'Label64
        '
        Me.Label64.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Height = 0.4166667!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 0.0!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-style: italic; font-weight: normal; text-align: right"
        Me.Label64.Tag = ""
        Me.Label64.Text = "AUTHORIZED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HOURS USED"
        Me.Label64.Top = 4.375!
        Me.Label64.Width = 1.0!
        '
        'txtRangeE1
        '
        Me.txtRangeE1.Height = 0.4583333!
        Me.txtRangeE1.Left = 1.0!
        Me.txtRangeE1.Name = "txtRangeE1"
        Me.txtRangeE1.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtRangeE2.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtRangeE3.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtRangeE4.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtRangeE5.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtRangeE6.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtRangeE7.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtHoursE1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursE2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursE3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursE4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursE5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursE6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursE7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
        Me.txtHoursE7.Tag = ""
        Me.txtHoursE7.Text = Nothing
        Me.txtHoursE7.Top = 4.791667!
        Me.txtHoursE7.Width = 0.4583333!
        '
        'Label80
        '
        Me.Label80.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Height = 0.4166667!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 0.0!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-style: italic; font-weight: normal; text-align: right"
        Me.Label80.Tag = ""
        Me.Label80.Text = "AUTHORIZED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HOURS USED"
        Me.Label80.Top = 5.208333!
        Me.Label80.Width = 1.0!
        '
        'txtRangeF1
        '
        Me.txtRangeF1.Height = 0.4583333!
        Me.txtRangeF1.Left = 1.0!
        Me.txtRangeF1.Name = "txtRangeF1"
        Me.txtRangeF1.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtRangeF2.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtRangeF3.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtRangeF4.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtRangeF5.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtRangeF6.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtRangeF7.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 8pt"& _ 
            "; font-weight: bold; text-align: center"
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
        Me.txtHoursF1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursF2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursF3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursF4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursF5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursF6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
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
        Me.txtHoursF7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a"& _ 
            "lign: left"
        Me.txtHoursF7.Tag = ""
        Me.txtHoursF7.Text = Nothing
        Me.txtHoursF7.Top = 5.625!
        Me.txtHoursF7.Width = 0.4583333!
        '
        'Label96
        '
        Me.Label96.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Height = 0.4166667!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 0.0!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "color: Black; font-style: italic; font-weight: normal; text-align: right"
        Me.Label96.Tag = ""
        Me.Label96.Text = "AUTHORIZED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HOURS USED"
        Me.Label96.Top = 6.041667!
        Me.Label96.Width = 1.0!
        '
        'Label113
        '
        Me.Label113.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Height = 0.25!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 7.791667!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label113.Tag = ""
        Me.Label113.Text = "ENROLLMENT"
        Me.Label113.Top = 2.375!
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
        'lblSunday
        '
        Me.lblSunday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSunday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSunday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSunday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSunday.Height = 0.375!
        Me.lblSunday.HyperLink = Nothing
        Me.lblSunday.Left = 1.0!
        Me.lblSunday.Name = "lblSunday"
        Me.lblSunday.Style = "color: Black; font-weight: bold; text-align: center"
        Me.lblSunday.Tag = ""
        Me.lblSunday.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SUNDAY"
        Me.lblSunday.Top = 1.083333!
        Me.lblSunday.Width = 0.9583333!
        '
        'lblMonday
        '
        Me.lblMonday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblMonday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblMonday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblMonday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblMonday.Height = 0.375!
        Me.lblMonday.HyperLink = Nothing
        Me.lblMonday.Left = 1.958333!
        Me.lblMonday.Name = "lblMonday"
        Me.lblMonday.Style = "color: Black; font-weight: bold; text-align: center"
        Me.lblMonday.Tag = ""
        Me.lblMonday.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MONDAY"
        Me.lblMonday.Top = 1.083333!
        Me.lblMonday.Width = 0.9583333!
        '
        'lblTuesday
        '
        Me.lblTuesday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTuesday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTuesday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTuesday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTuesday.Height = 0.375!
        Me.lblTuesday.HyperLink = Nothing
        Me.lblTuesday.Left = 2.916667!
        Me.lblTuesday.Name = "lblTuesday"
        Me.lblTuesday.Style = "color: Black; font-weight: bold; text-align: center"
        Me.lblTuesday.Tag = ""
        Me.lblTuesday.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TUESDAY"
        Me.lblTuesday.Top = 1.083333!
        Me.lblTuesday.Width = 0.9583333!
        '
        'lblWednesday
        '
        Me.lblWednesday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblWednesday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblWednesday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblWednesday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblWednesday.Height = 0.375!
        Me.lblWednesday.HyperLink = Nothing
        Me.lblWednesday.Left = 3.875!
        Me.lblWednesday.Name = "lblWednesday"
        Me.lblWednesday.Style = "color: Black; font-weight: bold; text-align: center"
        Me.lblWednesday.Tag = ""
        Me.lblWednesday.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WEDNESDAY"
        Me.lblWednesday.Top = 1.083333!
        Me.lblWednesday.Width = 0.9583333!
        '
        'lblThursday
        '
        Me.lblThursday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblThursday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblThursday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblThursday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblThursday.Height = 0.375!
        Me.lblThursday.HyperLink = Nothing
        Me.lblThursday.Left = 4.833333!
        Me.lblThursday.Name = "lblThursday"
        Me.lblThursday.Style = "color: Black; font-weight: bold; text-align: center"
        Me.lblThursday.Tag = ""
        Me.lblThursday.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THURSDAY"
        Me.lblThursday.Top = 1.083333!
        Me.lblThursday.Width = 0.9583333!
        '
        'lblFriday
        '
        Me.lblFriday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFriday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFriday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFriday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFriday.Height = 0.375!
        Me.lblFriday.HyperLink = Nothing
        Me.lblFriday.Left = 5.791667!
        Me.lblFriday.Name = "lblFriday"
        Me.lblFriday.Style = "color: Black; font-weight: bold; text-align: center"
        Me.lblFriday.Tag = ""
        Me.lblFriday.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FRIDAY"
        Me.lblFriday.Top = 1.083333!
        Me.lblFriday.Width = 0.9583333!
        '
        'lblSaturday
        '
        Me.lblSaturday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSaturday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSaturday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSaturday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSaturday.Height = 0.375!
        Me.lblSaturday.HyperLink = Nothing
        Me.lblSaturday.Left = 6.75!
        Me.lblSaturday.Name = "lblSaturday"
        Me.lblSaturday.Style = "color: Black; font-weight: bold; text-align: center"
        Me.lblSaturday.Tag = ""
        Me.lblSaturday.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SATURDAY"
        Me.lblSaturday.Top = 1.083333!
        Me.lblSaturday.Width = 0.9583333!
        '
        'Label119
        '
        Me.Label119.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label119.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label119.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label119.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label119.Height = 0.25!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 7.791667!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label119.Tag = ""
        Me.Label119.Text = "Parent's Name:"
        Me.Label119.Top = 1.125!
        Me.Label119.Width = 1.208333!
        '
        'Label120
        '
        Me.Label120.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label120.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label120.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label120.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label120.Height = 0.25!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 7.791667!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label120.Tag = ""
        Me.Label120.Text = "Child's Name:"
        Me.Label120.Top = 1.375!
        Me.Label120.Width = 1.208333!
        '
        'Label121
        '
        Me.Label121.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label121.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label121.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label121.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label121.Height = 0.25!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 7.791667!
    End Sub
End Class
