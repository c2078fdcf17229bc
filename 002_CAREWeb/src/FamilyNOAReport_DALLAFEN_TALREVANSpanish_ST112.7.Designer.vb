Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Line114 As Line
    Private WithEvents Line115 As Line
    Private WithEvents Line116 As Line
    Private WithEvents Line117 As Line
    Private WithEvents Line118 As Line
    Private WithEvents Line119 As Line
    Private WithEvents Label120 As Label
    Private WithEvents Label121 As Label
    Private WithEvents Label122 As Label
    Private WithEvents Label123 As Label
    Private WithEvents Label124 As Label
    Private WithEvents Label125 As Label
    Private WithEvents Label126 As Label
    Private WithEvents Label127 As Label
    Private WithEvents Label128 As Label
    Private WithEvents Label131 As Label
    Private WithEvents Label132 As Label
    Private WithEvents Line133 As Line
    Private WithEvents Line134 As Line
    Private WithEvents Line135 As Line
    Private WithEvents Line136 As Line
    Private WithEvents Label137 As Label
    Private WithEvents Label138 As Label
    Private WithEvents Label139 As Label
    Private WithEvents Label140 As Label
    Private WithEvents Label141 As Label
    Private WithEvents Line142 As Line
    Private WithEvents txtHearingAddress1 As TextBox
    Private WithEvents txtHearingAddress2 As TextBox
    Private WithEvents txtHearingCityStateZipCode As TextBox
    Private WithEvents txtLocalLegalAidAddress1 As TextBox
    Private WithEvents txtLocalLegalAidAddress As TextBox
    Private WithEvents txtLocalLegalAidCityStateZipCode As TextBox
    Private WithEvents Label314 As Label
    Private WithEvents Label9 As Label
    Private WithEvents Label315 As Label
    Private WithEvents Label316 As Label
    Private WithEvents CheckBox1 As CheckBox
    Private WithEvents CheckBox2 As CheckBox
    Private WithEvents CheckBox3 As CheckBox
    Private WithEvents CheckBox4 As CheckBox
    Private WithEvents CheckBox5 As CheckBox
    Private WithEvents CheckBox6 As CheckBox
    Private WithEvents CheckBox7 As CheckBox
    Private WithEvents CheckBox8 As CheckBox
    Private WithEvents CheckBox9 As CheckBox
    Private WithEvents CheckBox10 As CheckBox
    Private WithEvents GroupCounterHeader As GroupHeader
    Private WithEvents Label34 As Label
    Private WithEvents Label43 As Label
    Private WithEvents Line53 As Line
    Private WithEvents Label21 As Label
    Private WithEvents Label22 As Label
    Private WithEvents Line265 As Line
    Private WithEvents Line266 As Line
    Private WithEvents Line267 As Line
    Private WithEvents Line268 As Line
    Private WithEvents Line269 As Line
    Private WithEvents Line270 As Line
    Private WithEvents Line271 As Line
    Private WithEvents Line272 As Line
    Private WithEvents Text281 As TextBox
    Private WithEvents Text282 As TextBox
    Private WithEvents CityStateZip As TextBox
    Private WithEvents Label46 As Label
    Private WithEvents Line44 As Line
    Private WithEvents Line45 As Line
    Private WithEvents txtNOAText2 As TextBox
    Private WithEvents txtNOAText3 As TextBox
    Private WithEvents Label25 As Label
    Private WithEvents Label296 As Label
    Private WithEvents txtTrustlineProvider As TextBox
    Private WithEvents txtStartDate As TextBox
End Class
