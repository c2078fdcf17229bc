Option Strict On
Option Explicit On


Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Line107 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label110 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line111 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line112 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line113 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line114 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line115 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line116 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line117 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line118 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line119 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label120 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label122 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label123 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label124 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label126 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label128 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label131 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label132 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line133 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line134 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line135 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line136 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label137 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label138 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label139 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label140 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label141 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line142 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtHearingAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingAddress2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label314 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents txtTrustlineProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtEndDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line53 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label263 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line44 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line45 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label261 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label262 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label264 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line265 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line266 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line267 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line268 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line269 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line270 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line271 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line272 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text281 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text282 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text283 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupCounterHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
End Class
