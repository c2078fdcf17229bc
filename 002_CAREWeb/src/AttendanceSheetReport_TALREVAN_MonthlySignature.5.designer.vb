Partial Class AttendanceSheetReport_TALREVAN_MonthlySignature
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        Me.Line295.Left = 1.541667!
        Me.Line295.LineWeight = 1.0!
        Me.Line295.Name = "Line295"
        Me.Line295.Tag = ""
        Me.Line295.Top = 2.791667!
        Me.Line295.Width = 0.0003330708!
        Me.Line295.X1 = 1.541667!
        Me.Line295.X2 = 1.542!
        Me.Line295.Y1 = 2.791667!
        Me.Line295.Y2 = 7.947!
        Me.Line296.Height = 5.155333!
        Me.Line296.Left = 0.6145833!
        Me.Line296.LineWeight = 1.0!
        Me.Line296.Name = "Line296"
        Me.Line296.Tag = ""
        Me.Line296.Top = 2.791667!
        Me.Line296.Width = 0.0004166961!
        Me.Line296.X1 = 0.6145833!
        Me.Line296.X2 = 0.615!
        Me.Line296.Y1 = 2.791667!
        Me.Line296.Y2 = 7.947!
        Me.txtDay1.Height = 0.1666667!
        Me.txtDay1.Left = 0.01041667!
        Me.txtDay1.Name = "txtDay1"
        Me.txtDay1.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay1.Tag = "DayNumber=1"
        Me.txtDay1.Text = Nothing
        Me.txtDay1.Top = 2.78125!
        Me.txtDay1.Width = 0.3125!
        Me.txtDay2.Height = 0.1666667!
        Me.txtDay2.Left = 0.01041667!
        Me.txtDay2.Name = "txtDay2"
        Me.txtDay2.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay2.Tag = "DayNumber=2"
        Me.txtDay2.Text = Nothing
        Me.txtDay2.Top = 2.9375!
        Me.txtDay2.Width = 0.3125!
        Me.txtDay3.Height = 0.15625!
        Me.txtDay3.Left = 0.01041667!
        Me.txtDay3.Name = "txtDay3"
        Me.txtDay3.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay3.Tag = "DayNumber=3"
        Me.txtDay3.Text = Nothing
        Me.txtDay3.Top = 3.104167!
        Me.txtDay3.Width = 0.3125!
        Me.txtDay4.Height = 0.1666667!
        Me.txtDay4.Left = 0.01041667!
        Me.txtDay4.Name = "txtDay4"
        Me.txtDay4.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay4.Tag = "DayNumber=4"
        Me.txtDay4.Text = Nothing
        Me.txtDay4.Top = 3.270833!
        Me.txtDay4.Width = 0.3125!
        Me.txtDay5.Height = 0.1666667!
        Me.txtDay5.Left = 0.01041667!
        Me.txtDay5.Name = "txtDay5"
        Me.txtDay5.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay5.Tag = "DayNumber=5"
        Me.txtDay5.Text = Nothing
        Me.txtDay5.Top = 3.4375!
        Me.txtDay5.Width = 0.3125!
        Me.txtDay6.Height = 0.1666667!
        Me.txtDay6.Left = 0.01041667!
        Me.txtDay6.Name = "txtDay6"
        Me.txtDay6.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay6.Tag = "DayNumber=6"
        Me.txtDay6.Text = Nothing
        Me.txtDay6.Top = 3.604167!
        Me.txtDay6.Width = 0.3125!
        Me.txtDay7.Height = 0.1666667!
        Me.txtDay7.Left = 0.01041667!
        Me.txtDay7.Name = "txtDay7"
        Me.txtDay7.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay7.Tag = "DayNumber=7"
        Me.txtDay7.Text = Nothing
        Me.txtDay7.Top = 3.770833!
        Me.txtDay7.Width = 0.3125!
        Me.txtDay8.Height = 0.1666667!
        Me.txtDay8.Left = 0.01041667!
        Me.txtDay8.Name = "txtDay8"
        Me.txtDay8.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay8.Tag = "DayNumber=8"
        Me.txtDay8.Text = Nothing
        Me.txtDay8.Top = 3.9375!
        Me.txtDay8.Width = 0.3125!
        Me.txtDay9.Height = 0.1666667!
        Me.txtDay9.Left = 0.01041667!
        Me.txtDay9.Name = "txtDay9"
        Me.txtDay9.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay9.Tag = "DayNumber=9"
        Me.txtDay9.Text = Nothing
        Me.txtDay9.Top = 4.104167!
        Me.txtDay9.Width = 0.3125!
        Me.txtDay10.Height = 0.1666667!
        Me.txtDay10.Left = 0.01041667!
        Me.txtDay10.Name = "txtDay10"
        Me.txtDay10.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay10.Tag = "DayNumber=10"
        Me.txtDay10.Text = Nothing
        Me.txtDay10.Top = 4.270833!
        Me.txtDay10.Width = 0.3125!
        Me.txtDay11.Height = 0.1666667!
        Me.txtDay11.Left = 0.01041667!
        Me.txtDay11.Name = "txtDay11"
        Me.txtDay11.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay11.Tag = "DayNumber=11"
        Me.txtDay11.Text = Nothing
        Me.txtDay11.Top = 4.4375!
        Me.txtDay11.Width = 0.3125!
        Me.txtDay12.Height = 0.1666667!
        Me.txtDay12.Left = 0.01041667!
        Me.txtDay12.Name = "txtDay12"
        Me.txtDay12.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay12.Tag = "DayNumber=12"
        Me.txtDay12.Text = Nothing
        Me.txtDay12.Top = 4.604167!
        Me.txtDay12.Width = 0.3125!
        Me.txtDay13.Height = 0.1666667!
        Me.txtDay13.Left = 0.01041667!
        Me.txtDay13.Name = "txtDay13"
        Me.txtDay13.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay13.Tag = "DayNumber=13"
        Me.txtDay13.Text = Nothing
        Me.txtDay13.Top = 4.770833!
        Me.txtDay13.Width = 0.3125!
        Me.txtDay14.Height = 0.1666667!
        Me.txtDay14.Left = 0.01041667!
        Me.txtDay14.Name = "txtDay14"
        Me.txtDay14.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay14.Tag = "DayNumber=14"
        Me.txtDay14.Text = Nothing
        Me.txtDay14.Top = 4.9375!
        Me.txtDay14.Width = 0.3125!
        Me.txtDay15.Height = 0.1666667!
        Me.txtDay15.Left = 0.01041667!
        Me.txtDay15.Name = "txtDay15"
        Me.txtDay15.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay15.Tag = "DayNumber=15"
        Me.txtDay15.Text = Nothing
        Me.txtDay15.Top = 5.104167!
        Me.txtDay15.Width = 0.3125!
        Me.txtDay16.Height = 0.1666667!
        Me.txtDay16.Left = 0.01041667!
        Me.txtDay16.Name = "txtDay16"
        Me.txtDay16.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay16.Tag = "DayNumber=16"
        Me.txtDay16.Text = Nothing
        Me.txtDay16.Top = 5.270833!
        Me.txtDay16.Width = 0.3125!
        Me.txtDay17.Height = 0.1666667!
        Me.txtDay17.Left = 0.01041667!
        Me.txtDay17.Name = "txtDay17"
        Me.txtDay17.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay17.Tag = "DayNumber=17"
        Me.txtDay17.Text = Nothing
        Me.txtDay17.Top = 5.4375!
        Me.txtDay17.Width = 0.3125!
        Me.txtDay18.Height = 0.1666667!
        Me.txtDay18.Left = 0.01041667!
        Me.txtDay18.Name = "txtDay18"
        Me.txtDay18.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay18.Tag = "DayNumber=18"
        Me.txtDay18.Text = Nothing
        Me.txtDay18.Top = 5.604167!
        Me.txtDay18.Width = 0.3125!
        Me.txtDay20.Height = 0.1666667!
        Me.txtDay20.Left = 0.01041667!
        Me.txtDay20.Name = "txtDay20"
        Me.txtDay20.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay20.Tag = "DayNumber=20"
        Me.txtDay20.Text = Nothing
        Me.txtDay20.Top = 5.958333!
        Me.txtDay20.Width = 0.3125!
        Me.txtDay19.Height = 0.1666667!
        Me.txtDay19.Left = 0.01041667!
        Me.txtDay19.Name = "txtDay19"
        Me.txtDay19.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay19.Tag = "DayNumber=19"
        Me.txtDay19.Text = Nothing
        Me.txtDay19.Top = 5.770833!
        Me.txtDay19.Width = 0.3125!
        Me.txtDay21.Height = 0.1666667!
        Me.txtDay21.Left = 0.01041667!
        Me.txtDay21.Name = "txtDay21"
        Me.txtDay21.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay21.Tag = "DayNumber=21"
        Me.txtDay21.Text = Nothing
        Me.txtDay21.Top = 6.104167!
        Me.txtDay21.Width = 0.3125!
        Me.txtDay22.Height = 0.1666667!
        Me.txtDay22.Left = 0.01041667!
        Me.txtDay22.Name = "txtDay22"
        Me.txtDay22.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay22.Tag = "DayNumber=22"
        Me.txtDay22.Text = Nothing
        Me.txtDay22.Top = 6.270833!
        Me.txtDay22.Width = 0.3125!
        Me.txtDay31.Height = 0.15625!
        Me.txtDay31.Left = 0.01041667!
        Me.txtDay31.Name = "txtDay31"
        Me.txtDay31.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay31.Tag = "DayNumber=31"
        Me.txtDay31.Text = Nothing
        Me.txtDay31.Top = 7.770833!
        Me.txtDay31.Width = 0.3125!
        Me.txtDay23.Height = 0.1666667!
        Me.txtDay23.Left = 0.01041667!
        Me.txtDay23.Name = "txtDay23"
        Me.txtDay23.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay23.Tag = "DayNumber=23"
        Me.txtDay23.Text = Nothing
        Me.txtDay23.Top = 6.4375!
        Me.txtDay23.Width = 0.3125!
        Me.txtDay25.Height = 0.1666667!
        Me.txtDay25.Left = 0.01041667!
        Me.txtDay25.Name = "txtDay25"
        Me.txtDay25.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay25.Tag = "DayNumber=25"
        Me.txtDay25.Text = Nothing
        Me.txtDay25.Top = 6.770833!
        Me.txtDay25.Width = 0.3125!
        Me.txtDay24.Height = 0.1666667!
        Me.txtDay24.Left = 0.01041667!
        Me.txtDay24.Name = "txtDay24"
        Me.txtDay24.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay24.Tag = "DayNumber=24"
        Me.txtDay24.Text = Nothing
        Me.txtDay24.Top = 6.604167!
        Me.txtDay24.Width = 0.3125!
        Me.txtDay26.Height = 0.1666667!
        Me.txtDay26.Left = 0.01041667!
        Me.txtDay26.Name = "txtDay26"
        Me.txtDay26.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay26.Tag = "DayNumber=26"
        Me.txtDay26.Text = Nothing
        Me.txtDay26.Top = 6.9375!
        Me.txtDay26.Width = 0.3125!
        Me.txtDay27.Height = 0.1666667!
        Me.txtDay27.Left = 0.01041667!
        Me.txtDay27.Name = "txtDay27"
        Me.txtDay27.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay27.Tag = "DayNumber=27"
        Me.txtDay27.Text = Nothing
        Me.txtDay27.Top = 7.104167!
        Me.txtDay27.Width = 0.3125!
        Me.txtDay28.Height = 0.1666667!
        Me.txtDay28.Left = 0.01041667!
        Me.txtDay28.Name = "txtDay28"
        Me.txtDay28.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay28.Tag = "DayNumber=28"
        Me.txtDay28.Text = Nothing
        Me.txtDay28.Top = 7.270833!
        Me.txtDay28.Width = 0.3125!
        Me.txtDay29.Height = 0.1666667!
        Me.txtDay29.Left = 0.01041667!
        Me.txtDay29.Name = "txtDay29"
        Me.txtDay29.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay29.Tag = "DayNumber=29"
        Me.txtDay29.Text = Nothing
        Me.txtDay29.Top = 7.4375!
        Me.txtDay29.Width = 0.3125!
        Me.txtDay30.Height = 0.1666667!
        Me.txtDay30.Left = 0.01041667!
        Me.txtDay30.Name = "txtDay30"
        Me.txtDay30.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: left"
        Me.txtDay30.Tag = "DayNumber=30"
        Me.txtDay30.Text = Nothing
        Me.txtDay30.Top = 7.604167!
        Me.txtDay30.Width = 0.3125!
        Me.txtDate1.Height = 0.1666667!
        Me.txtDate1.Left = 0.2708333!
        Me.txtDate1.Name = "txtDate1"
        Me.txtDate1.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate1.Tag = "Date=1"
        Me.txtDate1.Text = Nothing
        Me.txtDate1.Top = 2.78125!
        Me.txtDate1.Width = 0.3333333!
        Me.txtDate2.Height = 0.1666667!
        Me.txtDate2.Left = 0.2708333!
        Me.txtDate2.Name = "txtDate2"
        Me.txtDate2.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate2.Tag = "Date=2"
        Me.txtDate2.Text = Nothing
        Me.txtDate2.Top = 2.9375!
        Me.txtDate2.Width = 0.3333333!
        Me.txtDate3.Height = 0.15625!
        Me.txtDate3.Left = 0.2708333!
        Me.txtDate3.Name = "txtDate3"
        Me.txtDate3.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate3.Tag = "Date=3"
        Me.txtDate3.Text = Nothing
        Me.txtDate3.Top = 3.104167!
        Me.txtDate3.Width = 0.3333333!
        Me.txtDate4.Height = 0.1666667!
        Me.txtDate4.Left = 0.2708333!
        Me.txtDate4.Name = "txtDate4"
        Me.txtDate4.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate4.Tag = "Date=4"
        Me.txtDate4.Text = Nothing
        Me.txtDate4.Top = 3.270833!
        Me.txtDate4.Width = 0.3333333!
        Me.txtDate5.Height = 0.1666667!
        Me.txtDate5.Left = 0.2708333!
        Me.txtDate5.Name = "txtDate5"
        Me.txtDate5.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate5.Tag = "Date=5"
        Me.txtDate5.Text = Nothing
        Me.txtDate5.Top = 3.4375!
        Me.txtDate5.Width = 0.3333333!
        Me.txtDate6.Height = 0.1666667!
        Me.txtDate6.Left = 0.2708333!
        Me.txtDate6.Name = "txtDate6"
        Me.txtDate6.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate6.Tag = "Date=6"
        Me.txtDate6.Text = Nothing
        Me.txtDate6.Top = 3.604167!
        Me.txtDate6.Width = 0.3333333!
        Me.txtDate29.Height = 0.1666667!
        Me.txtDate29.Left = 0.2708333!
        Me.txtDate29.Name = "txtDate29"
        Me.txtDate29.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate29.Tag = "Date=29"
        Me.txtDate29.Text = Nothing
        Me.txtDate29.Top = 7.4375!
        Me.txtDate29.Width = 0.3333333!
        Me.txtDate7.Height = 0.1666667!
        Me.txtDate7.Left = 0.2708333!
        Me.txtDate7.Name = "txtDate7"
        Me.txtDate7.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate7.Tag = "Date=7"
        Me.txtDate7.Text = Nothing
        Me.txtDate7.Top = 3.770833!
        Me.txtDate7.Width = 0.3333333!
        Me.txtDate8.Height = 0.1666667!
        Me.txtDate8.Left = 0.2708333!
        Me.txtDate8.Name = "txtDate8"
        Me.txtDate8.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate8.Tag = "Date=8"
        Me.txtDate8.Text = Nothing
        Me.txtDate8.Top = 3.9375!
        Me.txtDate8.Width = 0.3333333!
        Me.txtDate9.Height = 0.1666667!
        Me.txtDate9.Left = 0.2708333!
        Me.txtDate9.Name = "txtDate9"
        Me.txtDate9.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate9.Tag = "Date=9"
        Me.txtDate9.Text = Nothing
        Me.txtDate9.Top = 4.104167!
        Me.txtDate9.Width = 0.3333333!
        Me.txtDate10.Height = 0.1666667!
        Me.txtDate10.Left = 0.2708333!
        Me.txtDate10.Name = "txtDate10"
        Me.txtDate10.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate10.Tag = "Date=10"
        Me.txtDate10.Text = Nothing
        Me.txtDate10.Top = 4.270833!
        Me.txtDate10.Width = 0.3333333!
        Me.txtDate11.Height = 0.1666667!
        Me.txtDate11.Left = 0.2708333!
        Me.txtDate11.Name = "txtDate11"
        Me.txtDate11.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate11.Tag = "Date=11"
        Me.txtDate11.Text = Nothing
        Me.txtDate11.Top = 4.4375!
        Me.txtDate11.Width = 0.3333333!
        Me.txtDate12.Height = 0.15625!
        Me.txtDate12.Left = 0.2708333!
        Me.txtDate12.Name = "txtDate12"
        Me.txtDate12.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate12.Tag = "Date=12"
        Me.txtDate12.Text = Nothing
        Me.txtDate12.Top = 4.614583!
        Me.txtDate12.Width = 0.3333333!
        Me.txtDate13.Height = 0.1666667!
        Me.txtDate13.Left = 0.2708333!
        Me.txtDate13.Name = "txtDate13"
        Me.txtDate13.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate13.Tag = "Date=13"
        Me.txtDate13.Text = Nothing
        Me.txtDate13.Top = 4.770833!
        Me.txtDate13.Width = 0.3333333!
        Me.txtDate14.Height = 0.1666667!
        Me.txtDate14.Left = 0.2708333!
        Me.txtDate14.Name = "txtDate14"
        Me.txtDate14.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate14.Tag = "Date=14"
        Me.txtDate14.Text = Nothing
        Me.txtDate14.Top = 4.9375!
        Me.txtDate14.Width = 0.3333333!
        Me.txtDate15.Height = 0.1666667!
        Me.txtDate15.Left = 0.2708333!
        Me.txtDate15.Name = "txtDate15"
        Me.txtDate15.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate15.Tag = "Date=15"
        Me.txtDate15.Text = Nothing
        Me.txtDate15.Top = 5.104167!
        Me.txtDate15.Width = 0.3333333!
        Me.txtDate16.Height = 0.1666667!
        Me.txtDate16.Left = 0.2708333!
        Me.txtDate16.Name = "txtDate16"
        Me.txtDate16.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate16.Tag = "Date=16"
        Me.txtDate16.Text = Nothing
        Me.txtDate16.Top = 5.270833!
        Me.txtDate16.Width = 0.3333333!
        Me.txtDate17.Height = 0.1666667!
        Me.txtDate17.Left = 0.2708333!
        Me.txtDate17.Name = "txtDate17"
        Me.txtDate17.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate17.Tag = "Date=17"
        Me.txtDate17.Text = Nothing
        Me.txtDate17.Top = 5.4375!
        Me.txtDate17.Width = 0.3333333!
        Me.txtDate18.Height = 0.1666667!
        Me.txtDate18.Left = 0.2708333!
        Me.txtDate18.Name = "txtDate18"
        Me.txtDate18.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate18.Tag = "Date=18"
        Me.txtDate18.Text = Nothing
        Me.txtDate18.Top = 5.604167!
        Me.txtDate18.Width = 0.3333333!
        Me.txtDate19.Height = 0.1666667!
        Me.txtDate19.Left = 0.2708333!
        Me.txtDate19.Name = "txtDate19"
        Me.txtDate19.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate19.Tag = "Date=19"
        Me.txtDate19.Text = Nothing
        Me.txtDate19.Top = 5.770833!
        Me.txtDate19.Width = 0.3333333!
        Me.txtDate20.Height = 0.1666667!
        Me.txtDate20.Left = 0.2708333!
        Me.txtDate20.Name = "txtDate20"
        Me.txtDate20.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate20.Tag = "Date=20"
        Me.txtDate20.Text = Nothing
        Me.txtDate20.Top = 5.958333!
        Me.txtDate20.Width = 0.3333333!
        Me.txtDate21.Height = 0.1666667!
        Me.txtDate21.Left = 0.2708333!
        Me.txtDate21.Name = "txtDate21"
        Me.txtDate21.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate21.Tag = "Date=21"
        Me.txtDate21.Text = Nothing
        Me.txtDate21.Top = 6.104167!
        Me.txtDate21.Width = 0.3333333!
        Me.txtDate22.Height = 0.1666667!
        Me.txtDate22.Left = 0.2708333!
        Me.txtDate22.Name = "txtDate22"
        Me.txtDate22.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate22.Tag = "Date=22"
        Me.txtDate22.Text = Nothing
        Me.txtDate22.Top = 6.270833!
        Me.txtDate22.Width = 0.3333333!
        Me.txtDate23.Height = 0.1666667!
        Me.txtDate23.Left = 0.2708333!
        Me.txtDate23.Name = "txtDate23"
        Me.txtDate23.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate23.Tag = "Date=23"
        Me.txtDate23.Text = Nothing
        Me.txtDate23.Top = 6.4375!
        Me.txtDate23.Width = 0.3333333!
        Me.txtDate24.Height = 0.1666667!
        Me.txtDate24.Left = 0.2708333!
        Me.txtDate24.Name = "txtDate24"
        Me.txtDate24.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate24.Tag = "Date=24"
        Me.txtDate24.Text = Nothing
        Me.txtDate24.Top = 6.604167!
        Me.txtDate24.Width = 0.3333333!
        Me.txtDate25.Height = 0.1666667!
        Me.txtDate25.Left = 0.2708333!
        Me.txtDate25.Name = "txtDate25"
        Me.txtDate25.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate25.Tag = "Date=25"
        Me.txtDate25.Text = Nothing
        Me.txtDate25.Top = 6.770833!
        Me.txtDate25.Width = 0.3333333!
        Me.txtDate26.Height = 0.1666667!
        Me.txtDate26.Left = 0.2708333!
        Me.txtDate26.Name = "txtDate26"
        Me.txtDate26.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate26.Tag = "Date=26"
        Me.txtDate26.Text = Nothing
        Me.txtDate26.Top = 6.9375!
        Me.txtDate26.Width = 0.3333333!
        Me.txtDate27.Height = 0.1666667!
        Me.txtDate27.Left = 0.2708333!
        Me.txtDate27.Name = "txtDate27"
        Me.txtDate27.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate27.Tag = "Date=27"
        Me.txtDate27.Text = Nothing
        Me.txtDate27.Top = 7.104167!
        Me.txtDate27.Width = 0.3333333!
        Me.txtDate28.Height = 0.1666667!
        Me.txtDate28.Left = 0.2708333!
        Me.txtDate28.Name = "txtDate28"
        Me.txtDate28.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate28.Tag = "Date=28"
        Me.txtDate28.Text = Nothing
        Me.txtDate28.Top = 7.270833!
        Me.txtDate28.Width = 0.3333333!
        Me.txtDate30.Height = 0.1666667!
        Me.txtDate30.Left = 0.2708333!
        Me.txtDate30.Name = "txtDate30"
        Me.txtDate30.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate30.Tag = "Date=30"
        Me.txtDate30.Text = Nothing
        Me.txtDate30.Top = 7.604167!
        Me.txtDate30.Width = 0.3333333!
        Me.txtDate31.Height = 0.15625!
        Me.txtDate31.Left = 0.2708333!
        Me.txtDate31.Name = "txtDate31"
        Me.txtDate31.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-" &
    "align: right"
        Me.txtDate31.Tag = "Date=31"
        Me.txtDate31.Text = Nothing
        Me.txtDate31.Top = 7.770833!
        Me.txtDate31.Width = 0.3333333!
        Me.Line200.Height = 0.0!
        Me.Line200.Left = 0.0!
        Me.Line200.LineWeight = 1.0!
        Me.Line200.Name = "Line200"
        Me.Line200.Tag = ""
        Me.Line200.Top = 3.104167!
        Me.Line200.Width = 7.661!
        Me.Line200.X1 = 0.0!
        Me.Line200.X2 = 7.661!
        Me.Line200.Y1 = 3.104167!
        Me.Line200.Y2 = 3.104167!
        Me.Line300.Height = 0.0!
        Me.Line300.Left = 0.0!
        Me.Line300.LineWeight = 1.0!
        Me.Line300.Name = "Line300"
        Me.Line300.Tag = ""
        Me.Line300.Top = 3.270833!
        Me.Line300.Width = 7.661!
        Me.Line300.X1 = 0.0!
        Me.Line300.X2 = 7.661!
        Me.Line300.Y1 = 3.270833!
        Me.Line300.Y2 = 3.270833!
        Me.Line400.Height = 0.0!
        Me.Line400.Left = 0.0!
        Me.Line400.LineWeight = 1.0!
        Me.Line400.Name = "Line400"
        Me.Line400.Tag = ""
        Me.Line400.Top = 3.4375!
        Me.Line400.Width = 7.661!
        Me.Line400.X1 = 0.0!
        Me.Line400.X2 = 7.661!
        Me.Line400.Y1 = 3.4375!
        Me.Line400.Y2 = 3.4375!
        Me.Line500.Height = 0.0!
        Me.Line500.Left = 0.0!
        Me.Line500.LineWeight = 1.0!
        Me.Line500.Name = "Line500"
        Me.Line500.Tag = ""
        Me.Line500.Top = 3.604167!
        Me.Line500.Width = 7.661!
        Me.Line500.X1 = 0.0!
        Me.Line500.X2 = 7.661!
        Me.Line500.Y1 = 3.604167!
        Me.Line500.Y2 = 3.604167!
        Me.Line600.Height = 0.0!
        Me.Line600.Left = 0.0!
        Me.Line600.LineWeight = 1.0!
        Me.Line600.Name = "Line600"
        Me.Line600.Tag = ""
        Me.Line600.Top = 3.770833!
        Me.Line600.Width = 7.661!
        Me.Line600.X1 = 0.0!
        Me.Line600.X2 = 7.661!
        Me.Line600.Y1 = 3.770833!
        Me.Line600.Y2 = 3.770833!
        Me.Line700.Height = 0.0!
        Me.Line700.Left = 0.0!
        Me.Line700.LineWeight = 1.0!
        Me.Line700.Name = "Line700"
        Me.Line700.Tag = ""
        Me.Line700.Top = 3.9375!
        Me.Line700.Width = 7.661!
        Me.Line700.X1 = 0.0!
        Me.Line700.X2 = 7.661!
        Me.Line700.Y1 = 3.9375!
        Me.Line700.Y2 = 3.9375!
        Me.Line800.Height = 0.0!
        Me.Line800.Left = 0.0!
        Me.Line800.LineWeight = 1.0!
        Me.Line800.Name = "Line800"
        Me.Line800.Tag = ""
        Me.Line800.Top = 4.104167!
        Me.Line800.Width = 7.661!
        Me.Line800.X1 = 0.0!
        Me.Line800.X2 = 7.661!
        Me.Line800.Y1 = 4.104167!
        Me.Line800.Y2 = 4.104167!
        Me.Line900.Height = 0.0!
        Me.Line900.Left = 0.0!
        Me.Line900.LineWeight = 1.0!
        Me.Line900.Name = "Line900"
        Me.Line900.Tag = ""
        Me.Line900.Top = 4.270833!
        Me.Line900.Width = 7.661!
        Me.Line900.X1 = 0.0!
        Me.Line900.X2 = 7.661!
        Me.Line900.Y1 = 4.270833!
        Me.Line900.Y2 = 4.270833!
        Me.Line101.Height = 0.0!
        Me.Line101.Left = 0.0!
        Me.Line101.LineWeight = 1.0!
        Me.Line101.Name = "Line101"
        Me.Line101.Tag = ""
        Me.Line101.Top = 4.4375!
        Me.Line101.Width = 7.661!
        Me.Line101.X1 = 0.0!
        Me.Line101.X2 = 7.661!
        Me.Line101.Y1 = 4.4375!
        Me.Line101.Y2 = 4.4375!
        Me.Line110.Height = 0.0!
        Me.Line110.Left = 0.042!
        Me.Line110.LineWeight = 1.0!
        Me.Line110.Name = "Line110"
        Me.Line110.Tag = ""
        Me.Line110.Top = 4.615!
        Me.Line110.Width = 7.619!
        Me.Line110.X1 = 0.042!
        Me.Line110.X2 = 7.661!
        Me.Line110.Y1 = 4.615!
        Me.Line110.Y2 = 4.615!
        Me.Line120.Height = 0.0!
        Me.Line120.Left = 0.0!
        Me.Line120.LineWeight = 1.0!
        Me.Line120.Name = "Line120"
        Me.Line120.Tag = ""
        Me.Line120.Top = 4.78125!
        Me.Line120.Width = 7.661!
        Me.Line120.X1 = 0.0!
        Me.Line120.X2 = 7.661!
        Me.Line120.Y1 = 4.78125!
        Me.Line120.Y2 = 4.78125!
        Me.Line130.Height = 0.0!
        Me.Line130.Left = 0.0!
        Me.Line130.LineWeight = 1.0!
        Me.Line130.Name = "Line130"
        Me.Line130.Tag = ""
        Me.Line130.Top = 4.947917!
        Me.Line130.Width = 7.661!
        Me.Line130.X1 = 0.0!
        Me.Line130.X2 = 7.661!
        Me.Line130.Y1 = 4.947917!
        Me.Line130.Y2 = 4.947917!
        Me.Line140.Height = 0.0!
        Me.Line140.Left = 0.0!
        Me.Line140.LineWeight = 1.0!
        Me.Line140.Name = "Line140"
        Me.Line140.Tag = ""
        Me.Line140.Top = 5.114583!
        Me.Line140.Width = 7.661!
        Me.Line140.X1 = 0.0!
        Me.Line140.X2 = 7.661!
        Me.Line140.Y1 = 5.114583!
        Me.Line140.Y2 = 5.114583!
        Me.Line150.Height = 0.0!
        Me.Line150.Left = 0.0!
        Me.Line150.LineWeight = 1.0!
        Me.Line150.Name = "Line150"
        Me.Line150.Tag = ""
        Me.Line150.Top = 5.28125!
        Me.Line150.Width = 7.661!
        Me.Line150.X1 = 0.0!
        Me.Line150.X2 = 7.661!
        Me.Line150.Y1 = 5.28125!
        Me.Line150.Y2 = 5.28125!
        Me.Line160.Height = 0.0!
        Me.Line160.Left = 0.0!
        Me.Line160.LineWeight = 1.0!
        Me.Line160.Name = "Line160"
        Me.Line160.Tag = ""
        Me.Line160.Top = 5.447917!
        Me.Line160.Width = 7.65!
        Me.Line160.X1 = 0.0!
        Me.Line160.X2 = 7.65!
        Me.Line160.Y1 = 5.447917!
        Me.Line160.Y2 = 5.447917!
        Me.Line170.Height = 0.0!
        Me.Line170.Left = 0.0!
        Me.Line170.LineWeight = 1.0!
        Me.Line170.Name = "Line170"
        Me.Line170.Tag = ""
        Me.Line170.Top = 5.614583!
        Me.Line170.Width = 7.661!
        Me.Line170.X1 = 0.0!
        Me.Line170.X2 = 7.661!
        Me.Line170.Y1 = 5.614583!
        Me.Line170.Y2 = 5.614583!
        Me.Line180.Height = 0.0!
        Me.Line180.Left = 0.0!
        Me.Line180.LineWeight = 1.0!
        Me.Line180.Name = "Line180"
        Me.Line180.Tag = ""
        Me.Line180.Top = 5.78125!

    End Sub

End Class
