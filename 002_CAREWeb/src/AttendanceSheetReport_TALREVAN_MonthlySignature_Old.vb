Imports System.Data.Entity
Imports CAREData
Imports System.Web
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Drawing

Partial Public Class AttendanceSheetReport_TALREVAN_MonthlySignature_Old
    Inherits GrapeCity.ActiveReports.SectionReport

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.txtDay3.Width = 0.3024167!
        Me.txtDay4.Height = 0.1875!
        Me.txtDay4.Left = 0.3645833!
        Me.txtDay4.Name = "txtDay4"
        Me.txtDay4.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay4.Tag = "DayNumber=4"
        Me.txtDay4.Text = Nothing
        Me.txtDay4.Top = 4.145833!
        Me.txtDay4.Width = 0.3024167!
        Me.txtDay5.Height = 0.1556673!
        Me.txtDay5.Left = 0.3645833!
        Me.txtDay5.Name = "txtDay5"
        Me.txtDay5.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay5.Tag = "DayNumber=5"
        Me.txtDay5.Text = Nothing
        Me.txtDay5.Top = 4.333333!
        Me.txtDay5.Width = 0.3024167!
        Me.txtDay6.Height = 0.156167!
        Me.txtDay6.Left = 0.3645833!
        Me.txtDay6.Name = "txtDay6"
        Me.txtDay6.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay6.Tag = "DayNumber=6"
        Me.txtDay6.Text = Nothing
        Me.txtDay6.Top = 4.520833!
        Me.txtDay6.Width = 0.3024167!
        Me.txtDay7.Height = 0.1875!
        Me.txtDay7.Left = 0.3645833!
        Me.txtDay7.Name = "txtDay7"
        Me.txtDay7.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay7.Tag = "DayNumber=7"
        Me.txtDay7.Text = Nothing
        Me.txtDay7.Top = 4.708333!
        Me.txtDay7.Width = 0.3024167!
        Me.txtDay8.Height = 0.1875!
        Me.txtDay8.Left = 0.3645833!
        Me.txtDay8.Name = "txtDay8"
        Me.txtDay8.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay8.Tag = "DayNumber=8"
        Me.txtDay8.Text = Nothing
        Me.txtDay8.Top = 4.895833!
        Me.txtDay8.Width = 0.3024167!
        Me.txtDay9.Height = 0.1875!
        Me.txtDay9.Left = 0.3645833!
        Me.txtDay9.Name = "txtDay9"
        Me.txtDay9.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay9.Tag = "DayNumber=9"
        Me.txtDay9.Text = Nothing
        Me.txtDay9.Top = 5.083333!
        Me.txtDay9.Width = 0.3024167!
        Me.txtDay10.Height = 0.1875!
        Me.txtDay10.Left = 0.3645833!
        Me.txtDay10.Name = "txtDay10"
        Me.txtDay10.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay10.Tag = "DayNumber=10"
        Me.txtDay10.Text = Nothing
        Me.txtDay10.Top = 5.270833!
        Me.txtDay10.Width = 0.3024167!
        Me.txtDay11.Height = 0.1875!
        Me.txtDay11.Left = 0.3645833!
        Me.txtDay11.Name = "txtDay11"
        Me.txtDay11.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay11.Tag = "DayNumber=11"
        Me.txtDay11.Text = Nothing
        Me.txtDay11.Top = 5.458333!
        Me.txtDay11.Width = 0.3024167!
        Me.txtDay12.Height = 0.156167!
        Me.txtDay12.Left = 0.3645833!
        Me.txtDay12.Name = "txtDay12"
        Me.txtDay12.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay12.Tag = "DayNumber=12"
        Me.txtDay12.Text = Nothing
        Me.txtDay12.Top = 5.645833!
        Me.txtDay12.Width = 0.3024167!
        Me.txtDay13.Height = 0.1875!
        Me.txtDay13.Left = 0.3645833!
        Me.txtDay13.Name = "txtDay13"
        Me.txtDay13.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay13.Tag = "DayNumber=13"
        Me.txtDay13.Text = Nothing
        Me.txtDay13.Top = 5.833333!
        Me.txtDay13.Width = 0.3024167!
        Me.txtDay14.Height = 0.1561675!
        Me.txtDay14.Left = 0.3645833!
        Me.txtDay14.Name = "txtDay14"
        Me.txtDay14.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay14.Tag = "DayNumber=14"
        Me.txtDay14.Text = Nothing
        Me.txtDay14.Top = 6.020833!
        Me.txtDay14.Width = 0.3024167!
        Me.txtDay15.Height = 0.1875!
        Me.txtDay15.Left = 0.3645833!
        Me.txtDay15.Name = "txtDay15"
        Me.txtDay15.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay15.Tag = "DayNumber=15"
        Me.txtDay15.Text = Nothing
        Me.txtDay15.Top = 6.208333!
        Me.txtDay15.Width = 0.3024167!
        Me.txtDay16.Height = 0.1875!
        Me.txtDay16.Left = 0.3645833!
        Me.txtDay16.Name = "txtDay16"
        Me.txtDay16.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay16.Tag = "DayNumber=16"
        Me.txtDay16.Text = Nothing
        Me.txtDay16.Top = 6.395833!
        Me.txtDay16.Width = 0.3024167!
        Me.txtDay17.Height = 0.1875!
        Me.txtDay17.Left = 0.3645833!
        Me.txtDay17.Name = "txtDay17"
        Me.txtDay17.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay17.Tag = "DayNumber=17"
        Me.txtDay17.Text = Nothing
        Me.txtDay17.Top = 6.583333!
        Me.txtDay17.Width = 0.3024167!
        Me.txtDay18.Height = 0.1875!
        Me.txtDay18.Left = 0.3645833!
        Me.txtDay18.Name = "txtDay18"
        Me.txtDay18.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay18.Tag = "DayNumber=18"
        Me.txtDay18.Text = Nothing
        Me.txtDay18.Top = 6.770833!
        Me.txtDay18.Width = 0.3024167!
        Me.txtDay20.Height = 0.1875!
        Me.txtDay20.Left = 0.3645833!
        Me.txtDay20.Name = "txtDay20"
        Me.txtDay20.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay20.Tag = "DayNumber=20"
        Me.txtDay20.Text = Nothing
        Me.txtDay20.Top = 7.145833!
        Me.txtDay20.Width = 0.3024167!
        Me.txtDay19.Height = 0.1875!
        Me.txtDay19.Left = 0.3645833!
        Me.txtDay19.Name = "txtDay19"
        Me.txtDay19.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay19.Tag = "DayNumber=19"
        Me.txtDay19.Text = Nothing
        Me.txtDay19.Top = 6.958333!
        Me.txtDay19.Width = 0.3024167!
        Me.txtDay21.Height = 0.1875!
        Me.txtDay21.Left = 0.3645833!
        Me.txtDay21.Name = "txtDay21"
        Me.txtDay21.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay21.Tag = "DayNumber=21"
        Me.txtDay21.Text = Nothing
        Me.txtDay21.Top = 7.333333!
        Me.txtDay21.Width = 0.3024167!
        Me.txtDay22.Height = 0.1875!
        Me.txtDay22.Left = 0.3645833!
        Me.txtDay22.Name = "txtDay22"
        Me.txtDay22.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay22.Tag = "DayNumber=22"
        Me.txtDay22.Text = Nothing
        Me.txtDay22.Top = 7.520833!
        Me.txtDay22.Width = 0.3024167!
        Me.txtDay31.Height = 0.1875!
        Me.txtDay31.Left = 0.3645833!
        Me.txtDay31.Name = "txtDay31"
        Me.txtDay31.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay31.Tag = "DayNumber=31"
        Me.txtDay31.Text = Nothing
        Me.txtDay31.Top = 9.208333!
        Me.txtDay31.Width = 0.3024167!
        Me.txtDay23.Height = 0.1875!
        Me.txtDay23.Left = 0.3645833!
        Me.txtDay23.Name = "txtDay23"
        Me.txtDay23.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay23.Tag = "DayNumber=23"
        Me.txtDay23.Text = Nothing
        Me.txtDay23.Top = 7.708333!
        Me.txtDay23.Width = 0.3024167!
        Me.txtDay25.Height = 0.1875!
        Me.txtDay25.Left = 0.3645833!
        Me.txtDay25.Name = "txtDay25"
        Me.txtDay25.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay25.Tag = "DayNumber=25"
        Me.txtDay25.Text = Nothing
        Me.txtDay25.Top = 8.083333!
        Me.txtDay25.Width = 0.3024167!
        Me.txtDay24.Height = 0.1875!
        Me.txtDay24.Left = 0.3645833!
        Me.txtDay24.Name = "txtDay24"
        Me.txtDay24.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay24.Tag = "DayNumber=24"
        Me.txtDay24.Text = Nothing
        Me.txtDay24.Top = 7.895833!
        Me.txtDay24.Width = 0.3024167!
        Me.txtDay26.Height = 0.1875!
        Me.txtDay26.Left = 0.3645833!
        Me.txtDay26.Name = "txtDay26"
        Me.txtDay26.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay26.Tag = "DayNumber=26"
        Me.txtDay26.Text = Nothing
        Me.txtDay26.Top = 8.270833!
        Me.txtDay26.Width = 0.3024167!
        Me.txtDay27.Height = 0.1875!
        Me.txtDay27.Left = 0.3645833!
        Me.txtDay27.Name = "txtDay27"
        Me.txtDay27.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay27.Tag = "DayNumber=27"
        Me.txtDay27.Text = Nothing
        Me.txtDay27.Top = 8.458333!
        Me.txtDay27.Width = 0.3024167!
        Me.txtDay28.Height = 0.1875!
        Me.txtDay28.Left = 0.3645833!
        Me.txtDay28.Name = "txtDay28"
        Me.txtDay28.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay28.Tag = "DayNumber=28"
        Me.txtDay28.Text = Nothing
        Me.txtDay28.Top = 8.645833!
        Me.txtDay28.Width = 0.3024167!
        Me.txtDay29.Height = 0.1875!
        Me.txtDay29.Left = 0.3645833!
        Me.txtDay29.Name = "txtDay29"
        Me.txtDay29.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay29.Tag = "DayNumber=29"
        Me.txtDay29.Text = Nothing
        Me.txtDay29.Top = 8.833333!
        Me.txtDay29.Width = 0.3024167!
        Me.txtDay30.Height = 0.1875!
        Me.txtDay30.Left = 0.3645833!
        Me.txtDay30.Name = "txtDay30"
        Me.txtDay30.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.txtDay30.Tag = "DayNumber=30"
        Me.txtDay30.Text = Nothing
        Me.txtDay30.Top = 9.020833!
        Me.txtDay30.Width = 0.3024167!
        Me.txtDate1.Height = 0.1875!
        Me.txtDate1.Left = 0.6770833!
        Me.txtDate1.Name = "txtDate1"
        Me.txtDate1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate1.Tag = "Date=1"
        Me.txtDate1.Text = Nothing
        Me.txtDate1.Top = 3.59375!
        Me.txtDate1.Width = 0.28125!
        Me.txtDate2.Height = 0.1875!
        Me.txtDate2.Left = 0.6670001!
        Me.txtDate2.Name = "txtDate2"
        Me.txtDate2.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate2.Tag = "Date=2"
        Me.txtDate2.Text = Nothing
        Me.txtDate2.Top = 3.770833!
        Me.txtDate2.Width = 0.2913332!
        Me.txtDate3.Height = 0.1875!
        Me.txtDate3.Left = 0.6670001!
        Me.txtDate3.Name = "txtDate3"
        Me.txtDate3.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate3.Tag = "Date=3"
        Me.txtDate3.Text = Nothing
        Me.txtDate3.Top = 3.958333!
        Me.txtDate3.Width = 0.2913332!
        Me.txtDate4.Height = 0.1875!
        Me.txtDate4.Left = 0.6670001!
        Me.txtDate4.Name = "txtDate4"
        Me.txtDate4.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate4.Tag = "Date=4"
        Me.txtDate4.Text = Nothing
        Me.txtDate4.Top = 4.145833!
        Me.txtDate4.Width = 0.2913332!
        Me.txtDate5.Height = 0.1875!
        Me.txtDate5.Left = 0.6670001!
        Me.txtDate5.Name = "txtDate5"
        Me.txtDate5.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate5.Tag = "Date=5"
        Me.txtDate5.Text = Nothing
        Me.txtDate5.Top = 4.333333!
        Me.txtDate5.Width = 0.2913332!
        Me.txtDate6.Height = 0.1875!
        Me.txtDate6.Left = 0.6670001!
        Me.txtDate6.Name = "txtDate6"
        Me.txtDate6.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate6.Tag = "Date=6"
        Me.txtDate6.Text = Nothing
        Me.txtDate6.Top = 4.520833!
        Me.txtDate6.Width = 0.2913332!
        Me.txtDate29.Height = 0.1875!
        Me.txtDate29.Left = 0.6670001!
        Me.txtDate29.Name = "txtDate29"
        Me.txtDate29.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate29.Tag = "Date=29"
        Me.txtDate29.Text = Nothing
        Me.txtDate29.Top = 8.833333!
        Me.txtDate29.Width = 0.2913332!
        Me.txtDate7.Height = 0.1875!
        Me.txtDate7.Left = 0.6670001!
        Me.txtDate7.Name = "txtDate7"
        Me.txtDate7.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate7.Tag = "Date=7"
        Me.txtDate7.Text = Nothing
        Me.txtDate7.Top = 4.708333!
        Me.txtDate7.Width = 0.2913332!
        Me.txtDate8.Height = 0.1875!
        Me.txtDate8.Left = 0.6670001!
        Me.txtDate8.Name = "txtDate8"
        Me.txtDate8.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate8.Tag = "Date=8"
        Me.txtDate8.Text = Nothing
        Me.txtDate8.Top = 4.895833!
        Me.txtDate8.Width = 0.2913332!
        Me.txtDate9.Height = 0.1875!
        Me.txtDate9.Left = 0.6670001!
        Me.txtDate9.Name = "txtDate9"
        Me.txtDate9.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate9.Tag = "Date=9"
        Me.txtDate9.Text = Nothing
        Me.txtDate9.Top = 5.083333!
        Me.txtDate9.Width = 0.2913332!
        Me.txtDate10.Height = 0.1875!
        Me.txtDate10.Left = 0.6670001!
        Me.txtDate10.Name = "txtDate10"
        Me.txtDate10.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate10.Tag = "Date=10"
        Me.txtDate10.Text = Nothing
        Me.txtDate10.Top = 5.270833!
        Me.txtDate10.Width = 0.2913332!
        Me.txtDate11.Height = 0.1875!
        Me.txtDate11.Left = 0.6670001!
        Me.txtDate11.Name = "txtDate11"
        Me.txtDate11.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate11.Tag = "Date=11"
        Me.txtDate11.Text = Nothing
        Me.txtDate11.Top = 5.458333!
        Me.txtDate11.Width = 0.2913332!
        Me.txtDate12.Height = 0.1770833!
        Me.txtDate12.Left = 0.6670001!
        Me.txtDate12.Name = "txtDate12"
        Me.txtDate12.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate12.Tag = "Date=12"
        Me.txtDate12.Text = Nothing
        Me.txtDate12.Top = 5.65625!
        Me.txtDate12.Width = 0.2913332!
        Me.txtDate13.Height = 0.1875!
        Me.txtDate13.Left = 0.6670001!
        Me.txtDate13.Name = "txtDate13"
        Me.txtDate13.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate13.Tag = "Date=13"
        Me.txtDate13.Text = Nothing
        Me.txtDate13.Top = 5.833333!
        Me.txtDate13.Width = 0.2913332!
        Me.txtDate14.Height = 0.1875!
        Me.txtDate14.Left = 0.6670001!
        Me.txtDate14.Name = "txtDate14"
        Me.txtDate14.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate14.Tag = "Date=14"
        Me.txtDate14.Text = Nothing
        Me.txtDate14.Top = 6.020833!
        Me.txtDate14.Width = 0.2913332!
        Me.txtDate15.Height = 0.1875!
        Me.txtDate15.Left = 0.6670001!
        Me.txtDate15.Name = "txtDate15"
        Me.txtDate15.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate15.Tag = "Date=15"
        Me.txtDate15.Text = Nothing
        Me.txtDate15.Top = 6.208333!
        Me.txtDate15.Width = 0.2913332!
        Me.txtDate16.Height = 0.1875!
        Me.txtDate16.Left = 0.6670001!
        Me.txtDate16.Name = "txtDate16"
        Me.txtDate16.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate16.Tag = "Date=16"
        Me.txtDate16.Text = Nothing
        Me.txtDate16.Top = 6.395833!
        Me.txtDate16.Width = 0.2913332!
        Me.txtDate17.Height = 0.1875!
        Me.txtDate17.Left = 0.6670001!
        Me.txtDate17.Name = "txtDate17"
        Me.txtDate17.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate17.Tag = "Date=17"
        Me.txtDate17.Text = Nothing
        Me.txtDate17.Top = 6.583333!
        Me.txtDate17.Width = 0.2913332!
        Me.txtDate18.Height = 0.1875!
        Me.txtDate18.Left = 0.6670001!
        Me.txtDate18.Name = "txtDate18"
        Me.txtDate18.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate18.Tag = "Date=18"
        Me.txtDate18.Text = Nothing
        Me.txtDate18.Top = 6.770833!
        Me.txtDate18.Width = 0.2913332!
        Me.txtDate19.Height = 0.1875!
        Me.txtDate19.Left = 0.6670001!
        Me.txtDate19.Name = "txtDate19"
        Me.txtDate19.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate19.Tag = "Date=19"
        Me.txtDate19.Text = Nothing
        Me.txtDate19.Top = 6.958333!
        Me.txtDate19.Width = 0.2913332!
        Me.txtDate20.Height = 0.1875!
        Me.txtDate20.Left = 0.6670001!
        Me.txtDate20.Name = "txtDate20"
        Me.txtDate20.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate20.Tag = "Date=20"
        Me.txtDate20.Text = Nothing
        Me.txtDate20.Top = 7.145833!
        Me.txtDate20.Width = 0.2913332!
        Me.txtDate21.Height = 0.1875!
        Me.txtDate21.Left = 0.6670001!
        Me.txtDate21.Name = "txtDate21"
        Me.txtDate21.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate21.Tag = "Date=21"
        Me.txtDate21.Text = Nothing
        Me.txtDate21.Top = 7.333333!
        Me.txtDate21.Width = 0.2913332!
        Me.txtDate22.Height = 0.1875!
        Me.txtDate22.Left = 0.6670001!
        Me.txtDate22.Name = "txtDate22"
        Me.txtDate22.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate22.Tag = "Date=22"
        Me.txtDate22.Text = Nothing
        Me.txtDate22.Top = 7.520833!
        Me.txtDate22.Width = 0.2913332!
        Me.txtDate23.Height = 0.1875!
        Me.txtDate23.Left = 0.6670001!
        Me.txtDate23.Name = "txtDate23"
        Me.txtDate23.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate23.Tag = "Date=23"
        Me.txtDate23.Text = Nothing
        Me.txtDate23.Top = 7.708333!
        Me.txtDate23.Width = 0.2913332!
        Me.txtDate24.Height = 0.1875!
        Me.txtDate24.Left = 0.6670001!
        Me.txtDate24.Name = "txtDate24"
        Me.txtDate24.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate24.Tag = "Date=24"
        Me.txtDate24.Text = Nothing
        Me.txtDate24.Top = 7.895833!
        Me.txtDate24.Width = 0.2913332!
        Me.txtDate25.Height = 0.1875!
        Me.txtDate25.Left = 0.6670001!
        Me.txtDate25.Name = "txtDate25"
        Me.txtDate25.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate25.Tag = "Date=25"
        Me.txtDate25.Text = Nothing
        Me.txtDate25.Top = 8.083333!
        Me.txtDate25.Width = 0.2913332!
        Me.txtDate26.Height = 0.1875!
        Me.txtDate26.Left = 0.6670001!
        Me.txtDate26.Name = "txtDate26"
        Me.txtDate26.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate26.Tag = "Date=26"
        Me.txtDate26.Text = Nothing
        Me.txtDate26.Top = 8.270833!
        Me.txtDate26.Width = 0.2913332!
        Me.txtDate27.Height = 0.1875!
        Me.txtDate27.Left = 0.6670001!
        Me.txtDate27.Name = "txtDate27"
        Me.txtDate27.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate27.Tag = "Date=27"
        Me.txtDate27.Text = Nothing
        Me.txtDate27.Top = 8.458333!
        Me.txtDate27.Width = 0.2913332!
        Me.txtDate28.Height = 0.1875!
        Me.txtDate28.Left = 0.6670001!
        Me.txtDate28.Name = "txtDate28"
        Me.txtDate28.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate28.Tag = "Date=28"
        Me.txtDate28.Text = Nothing
        Me.txtDate28.Top = 8.645833!
        Me.txtDate28.Width = 0.2913332!
        Me.txtDate30.Height = 0.1875!
        Me.txtDate30.Left = 0.6670001!
        Me.txtDate30.Name = "txtDate30"
        Me.txtDate30.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate30.Tag = "Date=30"
        Me.txtDate30.Text = Nothing
        Me.txtDate30.Top = 9.020833!
        Me.txtDate30.Width = 0.2913332!
        Me.txtDate31.Height = 0.1770833!
        Me.txtDate31.Left = 0.6670001!
        Me.txtDate31.Name = "txtDate31"
        Me.txtDate31.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" & _
    "lign: right"
        Me.txtDate31.Tag = "Date=31"
        Me.txtDate31.Text = Nothing
        Me.txtDate31.Top = 9.208333!
        Me.txtDate31.Width = 0.2913332!
        Me.Line200.Height = 0.0!
        Me.Line200.Left = 0.3645833!
        Me.Line200.LineWeight = 1!
        Me.Line200.Name = "Line200"
        Me.Line200.Tag = ""
        Me.Line200.Top = 3.958333!
        Me.Line200.Width = 7.62986!
        Me.Line200.X1 = 0.3645833!
        Me.Line200.X2 = 7.994444!
        Me.Line200.Y1 = 3.958333!
        Me.Line200.Y2 = 3.958333!
        Me.Line300.Height = 0.0!
        Me.Line300.Left = 0.3645833!
        Me.Line300.LineWeight = 1!
        Me.Line300.Name = "Line300"
        Me.Line300.Tag = ""
        Me.Line300.Top = 4.145833!
        Me.Line300.Width = 7.62986!
        Me.Line300.X1 = 0.3645833!
        Me.Line300.X2 = 7.994444!
        Me.Line300.Y1 = 4.145833!
        Me.Line300.Y2 = 4.145833!
        Me.Line400.Height = 0.0!
        Me.Line400.Left = 0.3645833!
        Me.Line400.LineWeight = 1!
        Me.Line400.Name = "Line400"
        Me.Line400.Tag = ""
        Me.Line400.Top = 4.333333!
        Me.Line400.Width = 7.62986!
        Me.Line400.X1 = 0.3645833!
        Me.Line400.X2 = 7.994444!
        Me.Line400.Y1 = 4.333333!
        Me.Line400.Y2 = 4.333333!
        Me.Line500.Height = 0.0!
        Me.Line500.Left = 0.3645833!
        Me.Line500.LineWeight = 1!
        Me.Line500.Name = "Line500"
        Me.Line500.Tag = ""
        Me.Line500.Top = 4.520833!
        Me.Line500.Width = 7.62986!
        Me.Line500.X1 = 0.3645833!
        Me.Line500.X2 = 7.994444!
        Me.Line500.Y1 = 4.520833!
        Me.Line500.Y2 = 4.520833!
        Me.Line600.Height = 0.0!
        Me.Line600.Left = 0.3645833!
        Me.Line600.LineWeight = 1!
        Me.Line600.Name = "Line600"
        Me.Line600.Tag = ""
        Me.Line600.Top = 4.708333!
        Me.Line600.Width = 7.62986!
        Me.Line600.X1 = 0.3645833!
        Me.Line600.X2 = 7.994444!
        Me.Line600.Y1 = 4.708333!
        Me.Line600.Y2 = 4.708333!
        Me.Line700.Height = 0.0!
        Me.Line700.Left = 0.3645833!
        Me.Line700.LineWeight = 1!
        Me.Line700.Name = "Line700"
        Me.Line700.Tag = ""
        Me.Line700.Top = 4.895833!
        Me.Line700.Width = 7.62986!
        Me.Line700.X1 = 0.3645833!
        Me.Line700.X2 = 7.994444!
        Me.Line700.Y1 = 4.895833!
        Me.Line700.Y2 = 4.895833!
        Me.Line800.Height = 0.0!
        Me.Line800.Left = 0.3645833!
        Me.Line800.LineWeight = 1!
        Me.Line800.Name = "Line800"
        Me.Line800.Tag = ""
        Me.Line800.Top = 5.083333!
        Me.Line800.Width = 7.62986!
        Me.Line800.X1 = 0.3645833!
        Me.Line800.X2 = 7.994444!
        Me.Line800.Y1 = 5.083333!
        Me.Line800.Y2 = 5.083333!
        Me.Line900.Height = 0.0!
        Me.Line900.Left = 0.3645833!
        Me.Line900.LineWeight = 1!
        Me.Line900.Name = "Line900"
        Me.Line900.Tag = ""
        Me.Line900.Top = 5.270833!
        Me.Line900.Width = 7.62986!
        Me.Line900.X1 = 0.3645833!
        Me.Line900.X2 = 7.994444!
        Me.Line900.Y1 = 5.270833!
        Me.Line900.Y2 = 5.270833!
        Me.Line101.Height = 0.0!
        Me.Line101.Left = 0.3645833!
        Me.Line101.LineWeight = 1!
        Me.Line101.Name = "Line101"
        Me.Line101.Tag = ""
        Me.Line101.Top = 5.458333!
        Me.Line101.Width = 7.62986!
        Me.Line101.X1 = 0.3645833!
        Me.Line101.X2 = 7.994444!
        Me.Line101.Y1 = 5.458333!
        Me.Line101.Y2 = 5.458333!
        Me.Line110.Height = 0.0!
        Me.Line110.Left = 0.3645833!
        Me.Line110.LineWeight = 1!
        Me.Line110.Name = "Line110"
        Me.Line110.Tag = ""
        Me.Line110.Top = 5.645833!
        Me.Line110.Width = 7.62986!
        Me.Line110.X1 = 0.3645833!
        Me.Line110.X2 = 7.994444!
        Me.Line110.Y1 = 5.645833!
        Me.Line110.Y2 = 5.645833!
        Me.Line120.Height = 0.0!
        Me.Line120.Left = 0.3645833!
        Me.Line120.LineWeight = 1!
        Me.Line120.Name = "Line120"
        Me.Line120.Tag = ""
        Me.Line120.Top = 5.833333!
        Me.Line120.Width = 7.62986!
        Me.Line120.X1 = 0.3645833!
        Me.Line120.X2 = 7.994444!
        Me.Line120.Y1 = 5.833333!
        Me.Line120.Y2 = 5.833333!
        Me.Line130.Height = 0.0!
        Me.Line130.Left = 0.3645833!
        Me.Line130.LineWeight = 1!
        Me.Line130.Name = "Line130"
        Me.Line130.Tag = ""
        Me.Line130.Top = 6.020833!
        Me.Line130.Width = 7.62986!
        Me.Line130.X1 = 0.3645833!
        Me.Line130.X2 = 7.994444!
        Me.Line130.Y1 = 6.020833!
        Me.Line130.Y2 = 6.020833!
        Me.Line140.Height = 0.0!
        Me.Line140.Left = 0.3645833!
        Me.Line140.LineWeight = 1!
        Me.Line140.Name = "Line140"
        Me.Line140.Tag = ""
        Me.Line140.Top = 6.208333!
        Me.Line140.Width = 7.62986!
        Me.Line140.X1 = 0.3645833!
        Me.Line140.X2 = 7.994444!
        Me.Line140.Y1 = 6.208333!
        Me.Line140.Y2 = 6.208333!
        Me.Line150.Height = 0.0!
        Me.Line150.Left = 0.3645833!
        Me.Line150.LineWeight = 1!
        Me.Line150.Name = "Line150"
        Me.Line150.Tag = ""
        Me.Line150.Top = 6.395833!
        Me.Line150.Width = 7.62986!
        Me.Line150.X1 = 0.3645833!
        Me.Line150.X2 = 7.994444!
        Me.Line150.Y1 = 6.395833!
        Me.Line150.Y2 = 6.395833!
        Me.Line160.Height = 0.0!
        Me.Line160.Left = 0.3645833!
        Me.Line160.LineWeight = 1!
        Me.Line160.Name = "Line160"
        Me.Line160.Tag = ""
        Me.Line160.Top = 6.583333!
        Me.Line160.Width = 7.62986!
        Me.Line160.X1 = 0.3645833!
        Me.Line160.X2 = 7.994444!
        Me.Line160.Y1 = 6.583333!
        Me.Line160.Y2 = 6.583333!
        Me.Line170.Height = 0.0!
        Me.Line170.Left = 0.3645833!
        Me.Line170.LineWeight = 1!
        Me.Line170.Name = "Line170"
        Me.Line170.Tag = ""
        Me.Line170.Top = 6.770833!
        Me.Line170.Width = 7.62986!
        Me.Line170.X1 = 0.3645833!
        Me.Line170.X2 = 7.994444!
        Me.Line170.Y1 = 6.770833!
        Me.Line170.Y2 = 6.770833!
        Me.Line180.Height = 0.0!
        Me.Line180.Left = 0.3645833!
        Me.Line180.LineWeight = 1!
        Me.Line180.Name = "Line180"
        Me.Line180.Tag = ""
        Me.Line180.Top = 6.958333!
        Me.Line180.Width = 7.62986!
        Me.Line180.X1 = 0.3645833!
        Me.Line180.X2 = 7.994444!
        Me.Line180.Y1 = 6.958333!
        Me.Line180.Y2 = 6.958333!
        Me.Line190.Height = 0.0!
        Me.Line190.Left = 0.3645833!
        Me.Line190.LineWeight = 1!
        Me.Line190.Name = "Line190"
        Me.Line190.Tag = ""
        Me.Line190.Top = 7.145833!
        Me.Line190.Width = 7.62986!
        Me.Line190.X1 = 0.3645833!
        Me.Line190.X2 = 7.994444!
        Me.Line190.Y1 = 7.145833!
        Me.Line190.Y2 = 7.145833!
        Me.Line201.Height = 0.0!
        Me.Line201.Left = 0.3645833!
        Me.Line201.LineWeight = 1!
        Me.Line201.Name = "Line201"
        Me.Line201.Tag = ""
        Me.Line201.Top = 7.333333!
        Me.Line201.Width = 7.62986!
        Me.Line201.X1 = 0.3645833!
        Me.Line201.X2 = 7.994444!
        Me.Line201.Y1 = 7.333333!
        Me.Line201.Y2 = 7.333333!
        Me.Line210.Height = 0.0!
        Me.Line210.Left = 0.3645833!
        Me.Line210.LineWeight = 1!
        Me.Line210.Name = "Line210"
        Me.Line210.Tag = ""
        Me.Line210.Top = 7.520833!
        Me.Line210.Width = 7.62986!
        Me.Line210.X1 = 0.3645833!
        Me.Line210.X2 = 7.994444!
        Me.Line210.Y1 = 7.520833!
        Me.Line210.Y2 = 7.520833!
        Me.Line220.Height = 0.0!
        Me.Line220.Left = 0.3645833!
        Me.Line220.LineWeight = 1!
        Me.Line220.Name = "Line220"
        Me.Line220.Tag = ""
        Me.Line220.Top = 7.708333!
        Me.Line220.Width = 7.62986!
        Me.Line220.X1 = 0.3645833!
        Me.Line220.X2 = 7.994444!
        Me.Line220.Y1 = 7.708333!
        Me.Line220.Y2 = 7.708333!
        Me.Line230.Height = 0.0!
        Me.Line230.Left = 0.3645833!
        Me.Line230.LineWeight = 1!
        Me.Line230.Name = "Line230"
        Me.Line230.Tag = ""
        Me.Line230.Top = 7.895833!
        Me.Line230.Width = 7.62986!
        Me.Line230.X1 = 0.3645833!
        Me.Line230.X2 = 7.994444!
    End Sub

End Class
