Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing

Partial Public Class AttendanceSheetReport_ValneLix
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'txtHasService_10
        '
        Me.txtHasService_10.Top = 1.547!
        Me.txtHasService_10.Visible = False
        Me.txtHasService_10.Width = 0.436!
        '
        'txtHasService_11
        '
        Me.txtHasService_11.DataField = "HasService11"
        Me.txtHasService_11.Height = 0.125!
        Me.txtHasService_11.Left = 1.742!
        Me.txtHasService_11.Name = "txtHasService_11"
        Me.txtHasService_11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_11.Tag = ""
        Me.txtHasService_11.Text = "HasService"
        Me.txtHasService_11.Top = 1.714!
        Me.txtHasService_11.Visible = False
        Me.txtHasService_11.Width = 0.436!
        '
        'txtHasService_12
        '
        Me.txtHasService_12.DataField = "HasService12"
        Me.txtHasService_12.Height = 0.125!
        Me.txtHasService_12.Left = 1.742!
        Me.txtHasService_12.Name = "txtHasService_12"
        Me.txtHasService_12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_12.Tag = ""
        Me.txtHasService_12.Text = "HasService"
        Me.txtHasService_12.Top = 1.881!
        Me.txtHasService_12.Visible = False
        Me.txtHasService_12.Width = 0.436!
        '
        'txtHasService_13
        '
        Me.txtHasService_13.DataField = "HasService13"
        Me.txtHasService_13.Height = 0.125!
        Me.txtHasService_13.Left = 1.742!
        Me.txtHasService_13.Name = "txtHasService_13"
        Me.txtHasService_13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_13.Tag = ""
        Me.txtHasService_13.Text = "HasService"
        Me.txtHasService_13.Top = 2.048!
        Me.txtHasService_13.Visible = False
        Me.txtHasService_13.Width = 0.436!
        '
        'txtHasService_14
        '
        Me.txtHasService_14.DataField = "HasService14"
        Me.txtHasService_14.Height = 0.125!
        Me.txtHasService_14.Left = 1.742!
        Me.txtHasService_14.Name = "txtHasService_14"
        Me.txtHasService_14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_14.Tag = ""
        Me.txtHasService_14.Text = "HasService"
        Me.txtHasService_14.Top = 2.215!
        Me.txtHasService_14.Visible = False
        Me.txtHasService_14.Width = 0.436!
        '
        'txtHasService_15
        '
        Me.txtHasService_15.DataField = "HasService15"
        Me.txtHasService_15.Height = 0.125!
        Me.txtHasService_15.Left = 1.742!
        Me.txtHasService_15.Name = "txtHasService_15"
        Me.txtHasService_15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_15.Tag = ""
        Me.txtHasService_15.Text = "HasService"
        Me.txtHasService_15.Top = 2.382!
        Me.txtHasService_15.Visible = False
        Me.txtHasService_15.Width = 0.436!
        '
        'txtHasService_16
        '
        Me.txtHasService_16.DataField = "HasService16"
        Me.txtHasService_16.Height = 0.125!
        Me.txtHasService_16.Left = 1.742!
        Me.txtHasService_16.Name = "txtHasService_16"
        Me.txtHasService_16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_16.Tag = ""
        Me.txtHasService_16.Text = "HasService"
        Me.txtHasService_16.Top = 2.528!
        Me.txtHasService_16.Visible = False
        Me.txtHasService_16.Width = 0.436!
        '
        'txtHasService_17
        '
        Me.txtHasService_17.DataField = "HasService17"
        Me.txtHasService_17.Height = 0.125!
        Me.txtHasService_17.Left = 1.657!
        Me.txtHasService_17.Name = "txtHasService_17"
        Me.txtHasService_17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_17.Tag = ""
        Me.txtHasService_17.Text = "HasService"
        Me.txtHasService_17.Top = 3.015!
        Me.txtHasService_17.Visible = False
        Me.txtHasService_17.Width = 0.5623326!
        '
        'txtHasService_18
        '
        Me.txtHasService_18.DataField = "HasService18"
        Me.txtHasService_18.Height = 0.125!
        Me.txtHasService_18.Left = 1.657!
        Me.txtHasService_18.Name = "txtHasService_18"
        Me.txtHasService_18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_18.Tag = ""
        Me.txtHasService_18.Text = "HasService"
        Me.txtHasService_18.Top = 3.182!
        Me.txtHasService_18.Visible = False
        Me.txtHasService_18.Width = 0.5623326!
        '
        'txtHasService_19
        '
        Me.txtHasService_19.DataField = "HasService19"
        Me.txtHasService_19.Height = 0.125!
        Me.txtHasService_19.Left = 1.657!
        Me.txtHasService_19.Name = "txtHasService_19"
        Me.txtHasService_19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_19.Tag = ""
        Me.txtHasService_19.Text = "HasService"
        Me.txtHasService_19.Top = 3.349!
        Me.txtHasService_19.Visible = False
        Me.txtHasService_19.Width = 0.5623326!
        '
        'txtHasService_20
        '
        Me.txtHasService_20.DataField = "HasService20"
        Me.txtHasService_20.Height = 0.125!
        Me.txtHasService_20.Left = 1.657!
        Me.txtHasService_20.Name = "txtHasService_20"
        Me.txtHasService_20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_20.Tag = ""
        Me.txtHasService_20.Text = "HasService"
        Me.txtHasService_20.Top = 3.495!
        Me.txtHasService_20.Visible = False
        Me.txtHasService_20.Width = 0.5623326!
        '
        'txtHasService_21
        '
        Me.txtHasService_21.DataField = "HasService21"
        Me.txtHasService_21.Height = 0.125!
        Me.txtHasService_21.Left = 1.657!
        Me.txtHasService_21.Name = "txtHasService_21"
        Me.txtHasService_21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_21.Tag = ""
        Me.txtHasService_21.Text = "HasService"
        Me.txtHasService_21.Top = 3.662!
        Me.txtHasService_21.Visible = False
        Me.txtHasService_21.Width = 0.5623326!
        '
        'txtHasService_22
        '
        Me.txtHasService_22.DataField = "HasService22"
        Me.txtHasService_22.Height = 0.125!
        Me.txtHasService_22.Left = 1.657!
        Me.txtHasService_22.Name = "txtHasService_22"
        Me.txtHasService_22.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_22.Tag = ""
        Me.txtHasService_22.Text = "HasService"
        Me.txtHasService_22.Top = 3.859!
        Me.txtHasService_22.Visible = False
        Me.txtHasService_22.Width = 0.5623326!
        '
        'txtHasService_23
        '
        Me.txtHasService_23.DataField = "HasService23"
        Me.txtHasService_23.Height = 0.125!
        Me.txtHasService_23.Left = 1.657!
        Me.txtHasService_23.Name = "txtHasService_23"
        Me.txtHasService_23.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_23.Tag = ""
        Me.txtHasService_23.Text = "HasService"
        Me.txtHasService_23.Top = 4.025999!
        Me.txtHasService_23.Visible = False
        Me.txtHasService_23.Width = 0.5623326!
        '
        'txtHasService_24
        '
        Me.txtHasService_24.DataField = "HasService24"
        Me.txtHasService_24.Height = 0.125!
        Me.txtHasService_24.Left = 1.657!
        Me.txtHasService_24.Name = "txtHasService_24"
        Me.txtHasService_24.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_24.Tag = ""
        Me.txtHasService_24.Text = "HasService"
        Me.txtHasService_24.Top = 4.193!
        Me.txtHasService_24.Visible = False
        Me.txtHasService_24.Width = 0.5623326!
        '
        'txtHasService_25
        '
        Me.txtHasService_25.DataField = "HasService25"
        Me.txtHasService_25.Height = 0.125!
        Me.txtHasService_25.Left = 1.657!
        Me.txtHasService_25.Name = "txtHasService_25"
        Me.txtHasService_25.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_25.Tag = ""
        Me.txtHasService_25.Text = "HasService"
        Me.txtHasService_25.Top = 4.360001!
        Me.txtHasService_25.Visible = False
        Me.txtHasService_25.Width = 0.5623326!
        '
        'txtHasService_26
        '
        Me.txtHasService_26.DataField = "HasService26"
        Me.txtHasService_26.Height = 0.125!
        Me.txtHasService_26.Left = 1.657!
        Me.txtHasService_26.Name = "txtHasService_26"
        Me.txtHasService_26.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_26.Tag = ""
        Me.txtHasService_26.Text = "HasService"
        Me.txtHasService_26.Top = 4.527001!
        Me.txtHasService_26.Visible = False
        Me.txtHasService_26.Width = 0.5623326!
        '
        'txtHasService_27
        '
        Me.txtHasService_27.DataField = "HasService27"
        Me.txtHasService_27.Height = 0.125!
        Me.txtHasService_27.Left = 1.657!
        Me.txtHasService_27.Name = "txtHasService_27"
        Me.txtHasService_27.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_27.Tag = ""
        Me.txtHasService_27.Text = "HasService"
        Me.txtHasService_27.Top = 4.694!
        Me.txtHasService_27.Visible = False
        Me.txtHasService_27.Width = 0.5623326!
        '
        'txtHasService_28
        '
        Me.txtHasService_28.DataField = "HasService28"
        Me.txtHasService_28.Height = 0.125!
        Me.txtHasService_28.Left = 1.657!
        Me.txtHasService_28.Name = "txtHasService_28"
        Me.txtHasService_28.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_28.Tag = ""
        Me.txtHasService_28.Text = "HasService"
        Me.txtHasService_28.Top = 4.861!
        Me.txtHasService_28.Visible = False
        Me.txtHasService_28.Width = 0.5623326!
        '
        'txtHasService_29
        '
        Me.txtHasService_29.DataField = "HasService29"
        Me.txtHasService_29.Height = 0.125!
        Me.txtHasService_29.Left = 1.657!
        Me.txtHasService_29.Name = "txtHasService_29"
        Me.txtHasService_29.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_29.Tag = ""
        Me.txtHasService_29.Text = "HasService"
        Me.txtHasService_29.Top = 5.028!
        Me.txtHasService_29.Visible = False
        Me.txtHasService_29.Width = 0.5623326!
        '
        'txtHasService_30
        '
        Me.txtHasService_30.DataField = "HasService30"
        Me.txtHasService_30.Height = 0.125!
        Me.txtHasService_30.Left = 1.616!
        Me.txtHasService_30.Name = "txtHasService_30"
        Me.txtHasService_30.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_30.Tag = ""
        Me.txtHasService_30.Text = "HasService"
        Me.txtHasService_30.Top = 5.25!
        Me.txtHasService_30.Visible = False
        Me.txtHasService_30.Width = 0.5623326!
        '
        'txtHasService_31
        '
        Me.txtHasService_31.DataField = "HasService31"
        Me.txtHasService_31.Height = 0.125!
        Me.txtHasService_31.Left = 1.616!
        Me.txtHasService_31.Name = "txtHasService_31"
        Me.txtHasService_31.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_31.Tag = ""
        Me.txtHasService_31.Text = "HasService"
        Me.txtHasService_31.Top = 5.388!
        Me.txtHasService_31.Visible = False
        Me.txtHasService_31.Width = 0.5623326!
        '
        'txtHasService_3
        '
        Me.txtHasService_3.DataField = "HasService3"
        Me.txtHasService_3.Height = 0.125!
        Me.txtHasService_3.Left = 1.742!
        Me.txtHasService_3.Name = "txtHasService_3"
        Me.txtHasService_3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtHasService_3.Tag = ""
        Me.txtHasService_3.Text = "HasService"
        Me.txtHasService_3.Top = 0.39!
        Me.txtHasService_3.Visible = False
        Me.txtHasService_3.Width = 0.436!
        '
        'TextBox48
        '
        Me.TextBox48.Height = 0.14!
        Me.TextBox48.Left = 0.5150002!
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox48.Tag = "DayNumber=21"
        Me.TextBox48.Text = "21"
        Me.TextBox48.Top = 3.747!
        Me.TextBox48.Visible = False
        Me.TextBox48.Width = 0.251!
        '
        'TextBox38
        '
        Me.TextBox38.Height = 0.14!
        Me.TextBox38.Left = 0.5150002!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox38.Tag = "DayNumber=11"
        Me.TextBox38.Text = "11"
        Me.TextBox38.Top = 1.91!
        Me.TextBox38.Visible = False
        Me.TextBox38.Width = 0.251!
        '
        'TextBox47
        '
        Me.TextBox47.Height = 0.14!
        Me.TextBox47.Left = 0.5150002!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox47.Tag = "DayNumber=19"
        Me.TextBox47.Text = "19"
        Me.TextBox47.Top = 3.383!
        Me.TextBox47.Visible = False
        Me.TextBox47.Width = 0.251!
        '
        'TextBox46
        '
        Me.TextBox46.Height = 0.14!
        Me.TextBox46.Left = 0.5150002!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox46.Tag = "DayNumber=20"
        Me.TextBox46.Text = "20"
        Me.TextBox46.Top = 3.57!
        Me.TextBox46.Visible = False
        Me.TextBox46.Width = 0.251!
        '
        'TextBox45
        '
        Me.TextBox45.Height = 0.14!
        Me.TextBox45.Left = 0.5150002!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox45.Tag = "DayNumber=18"
        Me.TextBox45.Text = "18"
        Me.TextBox45.Top = 3.21!
        Me.TextBox45.Visible = False
        Me.TextBox45.Width = 0.251!
        '
        'TextBox44
        '
        Me.TextBox44.Height = 0.14!
        Me.TextBox44.Left = 0.5150002!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox44.Tag = "DayNumber=17"
        Me.TextBox44.Text = "17"
        Me.TextBox44.Top = 3.02!
        Me.TextBox44.Visible = False
        Me.TextBox44.Width = 0.251!
        '
        'TextBox43
        '
        Me.TextBox43.Height = 0.14!
        Me.TextBox43.Left = 0.5150002!
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox43.Tag = "DayNumber=16"
        Me.TextBox43.Text = "16"
        Me.TextBox43.Top = 2.84!
        Me.TextBox43.Visible = False
        Me.TextBox43.Width = 0.251!
        '
        'TextBox36
        '
        Me.TextBox36.Height = 0.14!
        Me.TextBox36.Left = 0.5150002!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox36.Tag = "DayNumber=9"
        Me.TextBox36.Text = "9"
        Me.TextBox36.Top = 1.54!
        Me.TextBox36.Visible = False
        Me.TextBox36.Width = 0.251!
        '
        'TextBox35
        '
        Me.TextBox35.Height = 0.14!
        Me.TextBox35.Left = 0.5150002!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox35.Tag = "DayNumber=8"
        Me.TextBox35.Text = "8"
        Me.TextBox35.Top = 1.354!
        Me.TextBox35.Visible = False
        Me.TextBox35.Width = 0.251!
        '
        'TextBox34
        '
        Me.TextBox34.Height = 0.14!
        Me.TextBox34.Left = 0.5150002!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox34.Tag = "DayNumber=7"
        Me.TextBox34.Text = "7"
        Me.TextBox34.Top = 1.173!
        Me.TextBox34.Visible = False
        Me.TextBox34.Width = 0.251!
        '
        'TextBox33
        '
        Me.TextBox33.Height = 0.14!
        Me.TextBox33.Left = 0.5150002!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox33.Tag = "DayNumber=6"
        Me.TextBox33.Text = "6"
        Me.TextBox33.Top = 0.9809999!
        Me.TextBox33.Visible = False
        Me.TextBox33.Width = 0.251!
        '
        'TextBox32
        '
        Me.TextBox32.Height = 0.14!
        Me.TextBox32.Left = 0.5150002!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox32.Tag = "DayNumber=5"
        Me.TextBox32.Text = "5"
        Me.TextBox32.Top = 0.798!
        Me.TextBox32.Visible = False
        Me.TextBox32.Width = 0.251!
        '
        'TextBox31
        '
        Me.TextBox31.Height = 0.14!
        Me.TextBox31.Left = 0.5150002!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox31.Tag = "DayNumber=4"
        Me.TextBox31.Text = "4"
        Me.TextBox31.Top = 0.6259999!
        Me.TextBox31.Visible = False
        Me.TextBox31.Width = 0.251!
        '
        'TextBox30
        '
        Me.TextBox30.Height = 0.14!
        Me.TextBox30.Left = 0.5150002!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox30.Tag = "DayNumber=3"
        Me.TextBox30.Text = "3"
        Me.TextBox30.Top = 0.436!
        Me.TextBox30.Visible = False
        Me.TextBox30.Width = 0.251!
        '
        'TextBox49
        '
        Me.TextBox49.Height = 0.14!
        Me.TextBox49.Left = 0.5150002!
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox49.Tag = "DayNumber=22"
        Me.TextBox49.Text = "22"
        Me.TextBox49.Top = 3.938!
        Me.TextBox49.Visible = False
        Me.TextBox49.Width = 0.251!
        '
        'txtDate_29
        '
        Me.txtDate_29.Height = 0.14!
        Me.txtDate_29.Left = 0.5150002!
        Me.txtDate_29.Name = "txtDate_29"
        Me.txtDate_29.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.txtDate_29.Tag = "DayNumber=29"
        Me.txtDate_29.Text = "29"
        Me.txtDate_29.Top = 5.25!
        Me.txtDate_29.Visible = False
        Me.txtDate_29.Width = 0.251!
        '
        'TextBox39
        '
        Me.TextBox39.Height = 0.14!
        Me.TextBox39.Left = 0.5150002!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox39.Tag = "DayNumber=12"
        Me.TextBox39.Text = "12"
        Me.TextBox39.Top = 2.092!
        Me.TextBox39.Visible = False
        Me.TextBox39.Width = 0.251!
        '
        'TextBox55
        '
        Me.TextBox55.Height = 0.14!
        Me.TextBox55.Left = 0.5150002!
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox55.Tag = "DayNumber=27"
        Me.TextBox55.Text = "27"
        Me.TextBox55.Top = 4.883!
        Me.TextBox55.Visible = False
        Me.TextBox55.Width = 0.251!
        '
        'TextBox53
        '
        Me.TextBox53.Height = 0.14!
        Me.TextBox53.Left = 0.5150002!
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox53.Tag = "DayNumber=24"
        Me.TextBox53.Text = "24"
        Me.TextBox53.Top = 4.318!
        Me.TextBox53.Visible = False
        Me.TextBox53.Width = 0.251!
        '
        'TextBox52
        '
        Me.TextBox52.Height = 0.14!
        Me.TextBox52.Left = 0.5150002!
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox52.Tag = "DayNumber=25"
        Me.TextBox52.Text = "25"
        Me.TextBox52.Top = 4.518!
        Me.TextBox52.Visible = False
        Me.TextBox52.Width = 0.251!
        '
        'TextBox51
        '
        Me.TextBox51.Height = 0.14!
        Me.TextBox51.Left = 0.5150002!
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox51.Tag = "DayNumber=23"
        Me.TextBox51.Text = "23"
        Me.TextBox51.Top = 4.137!
        Me.TextBox51.Visible = False
        Me.TextBox51.Width = 0.251!
        '
        'TextBox41
        '
        Me.TextBox41.Height = 0.14!
        Me.TextBox41.Left = 0.5150002!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox41.Tag = "DayNumber=14"
        Me.TextBox41.Text = "14"
        Me.TextBox41.Top = 2.446!
        Me.TextBox41.Visible = False
        Me.TextBox41.Width = 0.251!
        '
        'txtDate_30
        '
        Me.txtDate_30.Height = 0.14!
        Me.txtDate_30.Left = 0.4990003!
        Me.txtDate_30.Name = "txtDate_30"
        Me.txtDate_30.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.txtDate_30.Tag = "DayNumber=30"
        Me.txtDate_30.Text = "30"
        Me.txtDate_30.Top = 5.388!
        Me.txtDate_30.Visible = False
        Me.txtDate_30.Width = 0.251!
        '
        'TextBox37
        '
        Me.TextBox37.Height = 0.14!
        Me.TextBox37.Left = 0.5150002!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox37.Tag = "DayNumber=10"
        Me.TextBox37.Text = "10"
        Me.TextBox37.Top = 1.723!
        Me.TextBox37.Visible = False
        Me.TextBox37.Width = 0.251!
        '
        'TextBox42
        '
        Me.TextBox42.Height = 0.14!
        Me.TextBox42.Left = 0.5150002!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox42.Tag = "DayNumber=15"
        Me.TextBox42.Text = "15"
        Me.TextBox42.Top = 2.633!
        Me.TextBox42.Visible = False
        Me.TextBox42.Width = 0.251!
        '
        'TextBox40
        '
        Me.TextBox40.Height = 0.14!
        Me.TextBox40.Left = 0.5150002!
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox40.Tag = "DayNumber=13"
        Me.TextBox40.Text = "13"
        Me.TextBox40.Top = 2.275!
        Me.TextBox40.Visible = False
        Me.TextBox40.Width = 0.251!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "StartDate"
        Me.TextBox1.Height = 0.1458333!
        Me.TextBox1.Left = 0.803!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-size: 8p" &
    "t; font-weight: normal; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "CalendarDate"
        Me.TextBox1.Top = 0.03400004!
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = 0.3120002!
        '
        'Line800
        '
        Me.Line800.Height = 0.0!
        Me.Line800.Left = 0.0!
        Me.Line800.LineWeight = 1.0!
        Me.Line800.Name = "Line800"
        Me.Line800.Tag = ""
        Me.Line800.Top = 1.499!
        Me.Line800.Width = 7.937!
        Me.Line800.X1 = 0.0!
        Me.Line800.X2 = 7.937!
        Me.Line800.Y1 = 1.499!
        Me.Line800.Y2 = 1.499!
        '
        'TextBox56
        '
        Me.TextBox56.Height = 0.14!
        Me.TextBox56.Left = 0.5150002!
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 0"
        Me.TextBox56.Tag = "DayNumber=28"
        Me.TextBox56.Text = "28"
        Me.TextBox56.Top = 5.068!
        Me.TextBox56.Visible = False
        Me.TextBox56.Width = 0.251!
        '
        'txtDay29
        '
        Me.txtDay29.Height = 0.13!
        Me.txtDay29.Left = 0.1359999!
        Me.txtDay29.Name = "txtDay29"
        Me.txtDay29.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.txtDay29.Tag = "DayNumber=29"
        Me.txtDay29.Text = "29"
        Me.txtDay29.Top = 5.229!
        Me.txtDay29.Width = 0.427!
        '
        'txtDay30
        '
        Me.txtDay30.Height = 0.13!
        Me.txtDay30.Left = 0.136!
        Me.txtDay30.Name = "txtDay30"
        Me.txtDay30.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.txtDay30.Tag = "DayNumber=30"
        Me.txtDay30.Text = "30"
        Me.txtDay30.Top = 5.367!
        Me.txtDay30.Width = 0.427!
        '
        'txtDay31
        '
        Me.txtDay31.Height = 0.13!
        Me.txtDay31.Left = 0.1359999!
        Me.txtDay31.Name = "txtDay31"
        Me.txtDay31.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.txtDay31.Tag = "DayNumber=31"
        Me.txtDay31.Text = "31"
        Me.txtDay31.Top = 5.537!
        Me.txtDay31.Width = 0.427!
        '
        'Line25
        '
        Me.Line25.Height = 5.222!
        Me.Line25.Left = 0.766!
        Me.Line25.LineWeight = 1.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 0.0!
        Me.Line25.Width = 0.0!
        Me.Line25.X1 = 0.766!
        Me.Line25.X2 = 0.766!
        Me.Line25.Y1 = 0.0!
        Me.Line25.Y2 = 5.222!
        '
        'Line29
        '
        Me.Line29.Height = 5.222!
        Me.Line29.Left = 3.019!
        Me.Line29.LineWeight = 1.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 0.0!
        Me.Line29.Width = 0.0!
        Me.Line29.X1 = 3.019!
        Me.Line29.X2 = 3.019!
        Me.Line29.Y1 = 0.0!
        Me.Line29.Y2 = 5.222!
        '
        'Line30
        '
        Me.Line30.Height = 5.222!
        Me.Line30.Left = 3.786!
        Me.Line30.LineWeight = 1.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Tag = ""
        Me.Line30.Top = 0.0!
        Me.Line30.Width = 0.0!
        Me.Line30.X1 = 3.786!
        Me.Line30.X2 = 3.786!
        Me.Line30.Y1 = 0.0!
        Me.Line30.Y2 = 5.222!
        '
        'Line31
        '
        Me.Line31.Height = 5.222!
        Me.Line31.Left = 6.417!
        Me.Line31.LineWeight = 1.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Tag = ""
        Me.Line31.Top = 0.0!
        Me.Line31.Width = 0.0!
        Me.Line31.X1 = 6.417!
        Me.Line31.X2 = 6.417!
        Me.Line31.Y1 = 0.0!
        Me.Line31.Y2 = 5.222!
        '
        'Line32
        '
        Me.Line32.Height = 5.222!
        Me.Line32.Left = 7.168!
        Me.Line32.LineWeight = 1.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.0!
        Me.Line32.Width = 0.0!
        Me.Line32.X1 = 7.168!
        Me.Line32.X2 = 7.168!
        Me.Line32.Y1 = 0.0!
        Me.Line32.Y2 = 5.222!
        '
        'Line33
        '
        Me.Line33.Height = 5.229!
        Me.Line33.Left = 7.935!
        Me.Line33.LineWeight = 1.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Tag = ""
        Me.Line33.Top = 0.0!
        Me.Line33.Width = 9.536743E-07!
        Me.Line33.X1 = 7.935!
        Me.Line33.X2 = 7.935001!
        Me.Line33.Y1 = 0.0!
        Me.Line33.Y2 = 5.229!
        '
        'Line34
        '
        Me.Line34.Height = 5.213!
        Me.Line34.Left = 0.0!
        Me.Line34.LineWeight = 1.0!
        Me.Line34.Name = "Line34"
        Me.Line34.Tag = ""
        Me.Line34.Top = 0.0!
        Me.Line34.Width = 0.0!
        Me.Line34.X1 = 0.0!
        Me.Line34.X2 = 0.0!
        Me.Line34.Y1 = 0.0!
        Me.Line34.Y2 = 5.213!
        '
        'Line282
        '
        Me.Line282.Height = 0.0!
        Me.Line282.Left = 0.0!
        Me.Line282.LineWeight = 1.0!
        Me.Line282.Name = "Line282"
        Me.Line282.Tag = ""
        Me.Line282.Top = 5.212999!
        Me.Line282.Width = 7.937!
        Me.Line282.X1 = 0.0!
        Me.Line282.X2 = 7.937!
        Me.Line282.Y1 = 5.212999!
        Me.Line282.Y2 = 5.212999!
        '
        'line1_31
        '
        Me.line1_31.Height = 0.171!
        Me.line1_31.Left = 1.509!
        Me.line1_31.LineWeight = 1.0!
        Me.line1_31.Name = "line1_31"
        Me.line1_31.Top = 5.529!
        Me.line1_31.Width = 0.0!
        Me.line1_31.X1 = 1.509!
        Me.line1_31.X2 = 1.509!
        Me.line1_31.Y1 = 5.529!
        Me.line1_31.Y2 = 5.7!
        '
        'Line2_31
        '
        Me.Line2_31.Height = 0.171!
        Me.Line2_31.Left = 2.268!
        Me.Line2_31.LineWeight = 1.0!
        Me.Line2_31.Name = "Line2_31"
        Me.Line2_31.Top = 5.538!
        Me.Line2_31.Width = 0.0!
        Me.Line2_31.X1 = 2.268!
        Me.Line2_31.X2 = 2.268!
        Me.Line2_31.Y1 = 5.538!
        Me.Line2_31.Y2 = 5.709!
        '
        'line3_31
        '
        Me.line3_31.Height = 0.171!
        Me.line3_31.Left = 3.019!
        Me.line3_31.LineWeight = 1.0!
        Me.line3_31.Name = "line3_31"
        Me.line3_31.Top = 5.538!
        Me.line3_31.Width = 0.0!
        Me.line3_31.X1 = 3.019!
        Me.line3_31.X2 = 3.019!
        Me.line3_31.Y1 = 5.538!
        Me.line3_31.Y2 = 5.709!
        '
        'line4_31
        '
        Me.line4_31.Height = 0.171!
        Me.line4_31.Left = 3.786!
        Me.line4_31.LineWeight = 1.0!
        Me.line4_31.Name = "line4_31"
        Me.line4_31.Top = 5.529!
        Me.line4_31.Width = 0.0!
        Me.line4_31.X1 = 3.786!
        Me.line4_31.X2 = 3.786!
        Me.line4_31.Y1 = 5.529!
        Me.line4_31.Y2 = 5.7!
        '
        'line5_31
        '
        Me.line5_31.Height = 0.171!
        Me.line5_31.Left = 6.417!
        Me.line5_31.LineWeight = 1.0!
        Me.line5_31.Name = "line5_31"
        Me.line5_31.Top = 5.533!
        Me.line5_31.Width = 0.0!
        Me.line5_31.X1 = 6.417!
        Me.line5_31.X2 = 6.417!
        Me.line5_31.Y1 = 5.533!
        Me.line5_31.Y2 = 5.704!
        '
        'line6_31
        '
        Me.line6_31.Height = 0.1709991!
        Me.line6_31.Left = 7.168!
        Me.line6_31.LineWeight = 1.0!
        Me.line6_31.Name = "line6_31"
        Me.line6_31.Top = 5.533!
        Me.line6_31.Width = 0.0!
        Me.line6_31.X1 = 7.168!
        Me.line6_31.X2 = 7.168!
        Me.line6_31.Y1 = 5.533!
        Me.line6_31.Y2 = 5.703999!
        '
        'line7_31
        '
        Me.line7_31.Height = 0.1709991!
        Me.line7_31.Left = 0.766!
        Me.line7_31.LineWeight = 1.0!
        Me.line7_31.Name = "line7_31"
        Me.line7_31.Top = 5.529!
        Me.line7_31.Width = 0.0!
        Me.line7_31.X1 = 0.766!
        Me.line7_31.X2 = 0.766!
        Me.line7_31.Y1 = 5.529!
        Me.line7_31.Y2 = 5.699999!
        '
        'line2_30
        '
        Me.line2_30.Height = 0.171!
        Me.line2_30.Left = 1.509!
        Me.line2_30.LineWeight = 1.0!
        Me.line2_30.Name = "line2_30"
        Me.line2_30.Top = 5.366999!
        Me.line2_30.Width = 0.0!
        Me.line2_30.X1 = 1.509!
        Me.line2_30.X2 = 1.509!
        Me.line2_30.Y1 = 5.366999!
        Me.line2_30.Y2 = 5.537999!
        '
        'line3_30
        '
        Me.line3_30.Height = 0.171!
    End Sub

End Class
