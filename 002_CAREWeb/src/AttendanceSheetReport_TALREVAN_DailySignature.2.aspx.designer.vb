Partial Public Class AttendanceSheetReport_TALREVAN_DailySignature
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        txtDay10.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-align" & _
    ": left"
        CType(txtDay10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=10"
        txtDay10.Text = Nothing
        CType(txtDay10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.280833!
        CType(txtDay10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDay11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay11"
        txtDay11.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=11"
        txtDay11.Text = Nothing
        CType(txtDay11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.4475!
        CType(txtDay11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDay13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay13"
        txtDay13.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=13"
        txtDay13.Text = Nothing
        CType(txtDay13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.780833!
        CType(txtDay13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDay14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay14"
        txtDay14.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=14"
        txtDay14.Text = Nothing
        CType(txtDay14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.9475!
        CType(txtDay14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDay15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay15"
        txtDay15.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=15"
        txtDay15.Text = Nothing
        CType(txtDay15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.114167!
        CType(txtDay15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDay16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay16"
        txtDay16.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=16"
        txtDay16.Text = Nothing
        CType(txtDay16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.280833!
        CType(txtDay16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDay17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay17"
        txtDay17.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=17"
        txtDay17.Text = Nothing
        CType(txtDay17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.4475!
        CType(txtDay17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDay18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay18"
        txtDay18.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=18"
        txtDay18.Text = Nothing
        CType(txtDay18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.614167!
        CType(txtDay18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDay19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay19"
        txtDay19.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=19"
        txtDay19.Text = Nothing
        CType(txtDay19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.780833!
        CType(txtDay19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDay21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay21"
        txtDay21.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=21"
        txtDay21.Text = Nothing
        CType(txtDay21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.114167!
        CType(txtDay21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDay22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay22"
        txtDay22.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=22"
        txtDay22.Text = Nothing
        CType(txtDay22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.280833!
        CType(txtDay22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        CType(txtDay31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay31"
        txtDay31.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=31"
        txtDay31.Text = Nothing
        CType(txtDay31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.780833!
        CType(txtDay31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDay23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay23"
        txtDay23.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=23"
        txtDay23.Text = Nothing
        CType(txtDay23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.4475!
        CType(txtDay23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDay25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay25"
        txtDay25.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=25"
        txtDay25.Text = Nothing
        CType(txtDay25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.780833!
        CType(txtDay25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDay24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay24"
        txtDay24.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=24"
        txtDay24.Text = Nothing
        CType(txtDay24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.614167!
        CType(txtDay24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDay26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay26"
        txtDay26.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=26"
        txtDay26.Text = Nothing
        CType(txtDay26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.9475!
        CType(txtDay26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDay27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay27"
        txtDay27.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=27"
        txtDay27.Text = Nothing
        CType(txtDay27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.114167!
        CType(txtDay27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDay28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay28"
        txtDay28.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=28"
        txtDay28.Text = Nothing
        CType(txtDay28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.280833!
        CType(txtDay28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDay29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay29"
        txtDay29.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=29"
        txtDay29.Text = Nothing
        CType(txtDay29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.4475!
        CType(txtDay29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDay30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDay30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.03125!
        CType(txtDay30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDay30"
        txtDay30.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: left"
        CType(txtDay30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "DayNumber=30"
        txtDay30.Text = Nothing
        CType(txtDay30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.614167!
        CType(txtDay30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2604167!
        CType(txtDate1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate1"
        txtDate1.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: right"
        CType(txtDate1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=1"
        txtDate1.Text = Nothing
        CType(txtDate1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.79125!
        CType(txtDate1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.281!
        CType(txtDate2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate2"
        txtDate2.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: right"
        CType(txtDate2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=2"
        txtDate2.Text = Nothing
        CType(txtDate2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.9475!
        CType(txtDate2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        CType(txtDate3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate3"
        txtDate3.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: right"
        CType(txtDate3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=3"
        txtDate3.Text = Nothing
        CType(txtDate3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.114167!
        CType(txtDate3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate4"
        txtDate4.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: right"
        CType(txtDate4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=4"
        txtDate4.Text = Nothing
        CType(txtDate4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.280833!
        CType(txtDate4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate5"
        txtDate5.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: right"
        CType(txtDate5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=5"
        txtDate5.Text = Nothing
        CType(txtDate5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.4475!
        CType(txtDate5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate6"
        txtDate6.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: right"
        CType(txtDate6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=6"
        txtDate6.Text = Nothing
        CType(txtDate6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.614167!
        CType(txtDate6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate29"
        txtDate29.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=29"
        txtDate29.Text = Nothing
        CType(txtDate29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.4475!
        CType(txtDate29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate7"
        txtDate7.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: right"
        CType(txtDate7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=7"
        txtDate7.Text = Nothing
        CType(txtDate7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.780833!
        CType(txtDate7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate8"
        txtDate8.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: right"
        CType(txtDate8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=8"
        txtDate8.Text = Nothing
        CType(txtDate8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.9475!
        CType(txtDate8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate9"
        txtDate9.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-al" & _
    "ign: right"
        CType(txtDate9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=9"
        txtDate9.Text = Nothing
        CType(txtDate9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.114167!
        CType(txtDate9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate10"
        txtDate10.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=10"
        txtDate10.Text = Nothing
        CType(txtDate10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.280833!
        CType(txtDate10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate11"
        txtDate11.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=11"
        txtDate11.Text = Nothing
        CType(txtDate11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.4475!
        CType(txtDate11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate13"
        txtDate13.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=13"
        txtDate13.Text = Nothing
        CType(txtDate13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.780833!
        CType(txtDate13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate14"
        txtDate14.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=14"
        txtDate14.Text = Nothing
        CType(txtDate14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.9475!
        CType(txtDate14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate15"
        txtDate15.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=15"
        txtDate15.Text = Nothing
        CType(txtDate15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.114167!
        CType(txtDate15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate16"
        txtDate16.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=16"
        txtDate16.Text = Nothing
        CType(txtDate16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.280833!
        CType(txtDate16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate17"
        txtDate17.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=17"
        txtDate17.Text = Nothing
        CType(txtDate17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.4475!
        CType(txtDate17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate18"
        txtDate18.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=18"
        txtDate18.Text = Nothing
        CType(txtDate18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.614167!
        CType(txtDate18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate19"
        txtDate19.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=19"
        txtDate19.Text = Nothing
        CType(txtDate19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.780833!
        CType(txtDate19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate21"
        txtDate21.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=21"
        txtDate21.Text = Nothing
        CType(txtDate21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.114167!
        CType(txtDate21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate22"
        txtDate22.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=22"
        txtDate22.Text = Nothing
        CType(txtDate22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.280833!
        CType(txtDate22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate23"
        txtDate23.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=23"
        txtDate23.Text = Nothing
        CType(txtDate23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.4475!
        CType(txtDate23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate24"
        txtDate24.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=24"
        txtDate24.Text = Nothing
        CType(txtDate24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.614167!
        CType(txtDate24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate25"
        txtDate25.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=25"
        txtDate25.Text = Nothing
        CType(txtDate25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.780833!
        CType(txtDate25, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate26"
        txtDate26.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=26"
        txtDate26.Text = Nothing
        CType(txtDate26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.9475!
        CType(txtDate26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate27"
        txtDate27.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=27"
        txtDate27.Text = Nothing
        CType(txtDate27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.114167!
        CType(txtDate27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate28"
        txtDate28.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=28"
        txtDate28.Text = Nothing
        CType(txtDate28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.280833!
        CType(txtDate28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(txtDate30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate30"
        txtDate30.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=30"
        txtDate30.Text = Nothing
        CType(txtDate30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.614167!
        CType(txtDate30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(txtDate31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        CType(txtDate31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2916667!
        CType(txtDate31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtDate31"
        txtDate31.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text-a" & _
    "lign: right"
        CType(txtDate31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Date=31"
        txtDate31.Text = Nothing
        CType(txtDate31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.780833!
        CType(txtDate31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.28125!
        CType(Line200, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Line200, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line200.LineWeight = 1.0!
        CType(Line200, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line200"
        CType(Line200, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line200, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.114!
        CType(Line200, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.666667!
        Line200.X1 = 0.0!
        Line200.X2 = 7.666667!
        Line200.Y1 = 3.114!
        Line200.Y2 = 3.114!
        CType(Line300, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.000166893!
        CType(Line300, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line300.LineWeight = 1.0!
        CType(Line300, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line300"
        CType(Line300, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line300, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.280833!
        CType(Line300, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.666667!
        Line300.X1 = 0.0!
        Line300.X2 = 7.666667!
        Line300.Y1 = 3.281!
        Line300.Y2 = 3.280833!
        CType(Line400, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Line400, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line400.LineWeight = 1.0!
        CType(Line400, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line400"
        CType(Line400, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line400, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.447!
        CType(Line400, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.666667!
        Line400.X1 = 0.0!
        Line400.X2 = 7.666667!
        Line400.Y1 = 3.447!
        Line400.Y2 = 3.447!
        CType(Line500, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0004999638!
        CType(Line500, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line500.LineWeight = 1.0!
        CType(Line500, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line500"
        CType(Line500, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line500, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.6135!
        CType(Line500, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.666667!
        Line500.X1 = 0.0!
        Line500.X2 = 7.666667!
        Line500.Y1 = 3.614!
        Line500.Y2 = 3.6135!
        CType(Line600, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0004999638!
        CType(Line600, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line600.LineWeight = 1.0!
        CType(Line600, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line600"
        CType(Line600, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line600, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.7805!
        CType(Line600, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667083!
        Line600.X1 = 0.0!
        Line600.X2 = 7.667083!
        Line600.Y1 = 3.781!
        Line600.Y2 = 3.7805!
        CType(Line700, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0004999638!
        CType(Line700, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line700.LineWeight = 1.0!
        CType(Line700, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line700"
        CType(Line700, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line700, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.947167!
        CType(Line700, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line700.X1 = 0.0!
        Line700.X2 = 7.667667!
        Line700.Y1 = 3.947667!
        Line700.Y2 = 3.947167!
        CType(Line800, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0005002022!
        CType(Line800, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line800.LineWeight = 1.0!
        CType(Line800, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line800"
        CType(Line800, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line800, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.113834!
        CType(Line800, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line800.X1 = 0.0!
        Line800.X2 = 7.667667!
        Line800.Y1 = 4.114334!
        Line800.Y2 = 4.113834!
        CType(Line900, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0006670952!
        CType(Line900, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line900.LineWeight = 1.0!
        CType(Line900, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line900"
        CType(Line900, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line900, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.280333!
        CType(Line900, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667417!
        Line900.X1 = 0.0!
        Line900.X2 = 7.667417!
        Line900.Y1 = 4.281!
        Line900.Y2 = 4.280333!
        CType(Line101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0006670952!
        CType(Line101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line101.LineWeight = 1.0!
        CType(Line101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line101"
        CType(Line101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.447!
        CType(Line101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667417!
        Line101.X1 = 0.0!
        Line101.X2 = 7.667417!
        Line101.Y1 = 4.447667!
        Line101.Y2 = 4.447!
        CType(Line120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0006670952!
        CType(Line120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line120.LineWeight = 1.0!
        CType(Line120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line120"
        CType(Line120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.79075!
        CType(Line120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667417!
        Line120.X1 = 0.0!
        Line120.X2 = 7.667417!
        Line120.Y1 = 4.791417!
        Line120.Y2 = 4.79075!
        CType(Line130, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0005002022!
        CType(Line130, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line130.LineWeight = 1.0!
        CType(Line130, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line130"
        CType(Line130, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line130, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.9575!
        CType(Line130, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line130.X1 = 0.0!
        Line130.X2 = 7.667667!
        Line130.Y1 = 4.958!
        Line130.Y2 = 4.9575!
        CType(Line140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0005002022!
        CType(Line140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line140.LineWeight = 1.0!
        CType(Line140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line140"
        CType(Line140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.124166!
        CType(Line140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line140.X1 = 0.0!
        Line140.X2 = 7.667667!
        Line140.Y1 = 5.124666!
        Line140.Y2 = 5.124166!
        CType(Line150, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0004997253!
        CType(Line150, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line150.LineWeight = 1.0!
        CType(Line150, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line150"
        CType(Line150, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line150, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.2905!
        CType(Line150, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line150.X1 = 0.0!
        Line150.X2 = 7.667667!
        Line150.Y1 = 5.291!
        Line150.Y2 = 5.2905!
        CType(Line160, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0004997253!
        CType(Line160, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line160.LineWeight = 1.0!
        CType(Line160, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line160"
        CType(Line160, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line160, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.457167!
        CType(Line160, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line160.X1 = 0.0!
        Line160.X2 = 7.667667!
        Line160.Y1 = 5.457667!
        Line160.Y2 = 5.457167!
        CType(Line170, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0004997253!
        CType(Line170, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line170.LineWeight = 1.0!
        CType(Line170, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line170"
        CType(Line170, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line170, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.623833!
        CType(Line170, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line170.X1 = 0.0!
        Line170.X2 = 7.667667!
        Line170.Y1 = 5.624333!
        Line170.Y2 = 5.623833!
        CType(Line180, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0004997253!
        CType(Line180, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line180.LineWeight = 1.0!
        CType(Line180, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line180"
        CType(Line180, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line180, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.7905!
        CType(Line180, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line180.X1 = 0.0!
        Line180.X2 = 7.667667!
        Line180.Y1 = 5.791!
        Line180.Y2 = 5.7905!
        CType(Line201, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0005002022!
        CType(Line201, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line201.LineWeight = 1.0!
        CType(Line201, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line201"
        CType(Line201, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line201, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.1245!
        CType(Line201, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line201.X1 = 0.0!
        Line201.X2 = 7.667667!
        Line201.Y1 = 6.125!
        Line201.Y2 = 6.1245!
        CType(Line210, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0004987717!
        CType(Line210, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line210.LineWeight = 1.0!
        CType(Line210, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line210"
        CType(Line210, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line210, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.291168!
        CType(Line210, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line210.X1 = 0.0!
        Line210.X2 = 7.667667!
        Line210.Y1 = 6.291667!
        Line210.Y2 = 6.291168!
        CType(Line220, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0004987717!
        CType(Line220, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line220.LineWeight = 1.0!
        CType(Line220, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line220"
        CType(Line220, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line220, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.457835!
        CType(Line220, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line220.X1 = 0.0!
        Line220.X2 = 7.667667!
        Line220.Y1 = 6.458334!
        Line220.Y2 = 6.457835!
        CType(Line230, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0005002022!
        CType(Line230, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line230.LineWeight = 1.0!
        CType(Line230, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line230"
        CType(Line230, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line230, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.6245!
        CType(Line230, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line230.X1 = 0.0!
        Line230.X2 = 7.667667!
        Line230.Y1 = 6.625!
        Line230.Y2 = 6.6245!
        CType(Line240, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0004987717!
        CType(Line240, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line240.LineWeight = 1.0!
        CType(Line240, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line240"
        CType(Line240, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line240, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.791168!
        CType(Line240, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line240.X1 = 0.0!
        Line240.X2 = 7.667667!
        Line240.Y1 = 6.791667!
        Line240.Y2 = 6.791168!
        CType(Line250, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0004987717!
        CType(Line250, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line250.LineWeight = 1.0!
        CType(Line250, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line250"
        CType(Line250, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line250, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.957835!
        CType(Line250, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line250.X1 = 0.0!
        Line250.X2 = 7.667667!
        Line250.Y1 = 6.958334!
        Line250.Y2 = 6.957835!
        CType(Line261, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0005002022!
        CType(Line261, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line261.LineWeight = 1.0!
        CType(Line261, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line261"
        CType(Line261, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line261, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.1245!
        CType(Line261, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line261.X1 = 0.0!
        Line261.X2 = 7.667667!
        Line261.Y1 = 7.125!
        Line261.Y2 = 7.1245!
        CType(Line272, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0004987717!
        CType(Line272, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line272.LineWeight = 1.0!
        CType(Line272, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line272"
        CType(Line272, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line272, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.291168!
        CType(Line272, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line272.X1 = 0.0!
        Line272.X2 = 7.667667!
        Line272.Y1 = 7.291667!
        Line272.Y2 = 7.291168!
        CType(Line282, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0004987717!
        CType(Line282, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line282.LineWeight = 1.0!
        CType(Line282, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line282"
        CType(Line282, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line282, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.457835!
        CType(Line282, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line282.X1 = 0.0!
        Line282.X2 = 7.667667!
        Line282.Y1 = 7.458334!
        Line282.Y2 = 7.457835!
        CType(Line2900, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0005002022!
        CType(Line2900, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line2900.LineWeight = 1.0!
        CType(Line2900, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line2900"
        CType(Line2900, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line2900, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.6245!
        CType(Line2900, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line2900.X1 = 0.0!
        Line2900.X2 = 7.667667!
        Line2900.Y1 = 7.625!
        Line2900.Y2 = 7.6245!
        CType(Line3000, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0003328323!
        CType(Line3000, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.0!
        Line3000.LineWeight = 1.0!
        CType(Line3000, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line3000"
        CType(Line3000, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Line3000, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.791667!
        CType(Line3000, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.667667!
        Line3000.X1 = 0.0!
        Line3000.X2 = 7.667667!
        Line3000.Y1 = 7.791667!
        Line3000.Y2 = 7.792!
        CType(Label223, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Label223.HyperLink = Nothing
        CType(Label223, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08333334!
        CType(Label223, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label223"
        Label223.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        CType(Label223, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Label223.Text = "As the parent,"
        CType(Label223, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.958333!
        CType(Label223, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.625!
        CType(Label224, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        Label224.HyperLink = Nothing
        CType(Label224, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.677!
        CType(Label224, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label224"
        Label224.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Label224, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Label224.Text = "I declare under penalty of perjury that the information above is an accurate recor" & _
    "d of child care provided and that during this time period I was"
        CType(Label224, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.969!
        CType(Label224, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 5.799!
        CType(Label225, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        Label225.HyperLink = Nothing
        CType(Label225, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08333334!
        CType(Label225, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label225"
        Label225.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        CType(Label225, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Label225.Text = "employed, or attending training/school, or other qualifying activity.  I have read" & _
    " and understand all the program rules given to me."
        CType(Label225, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.125!
        CType(Label225, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 6.392667!
        CType(Label229, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        Label229.HyperLink = Nothing
        CType(Label229, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08333334!
        CType(Label229, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label229"
        Label229.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        CType(Label229, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Label229.Text = "As the provider,"
        CType(Label229, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.666667!
        CType(Label229, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7083333!
        CType(Label230, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        Label230.HyperLink = Nothing
        CType(Label230, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.75!
        CType(Label230, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label230"
        Label230.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"

    End Sub

End Class
