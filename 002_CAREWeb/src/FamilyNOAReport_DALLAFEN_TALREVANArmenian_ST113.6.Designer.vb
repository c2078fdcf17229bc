Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents txtNoInformationDescription As TextBox

    Private WithEvents txtCounty As TextBox
    Private WithEvents txtOverAgeLimitChildName As TextBox
    Private WithEvents txtOverAgeLimitChildAge As TextBox
    Private WithEvents txtForwardedDate As TextBox
    Private WithEvents txtForwardedAgency As TextBox
    Private WithEvents txtAgencyPhoneNumber As TextBox
    Private WithEvents txtOtherDescription As TextBox
    Private WithEvents Label300 As Label
    Private WithEvents Label301 As Label
    Private WithEvents Label302 As Label
    Private WithEvents Label303 As Label
    Private WithEvents Label304 As Label
    Private WithEvents Label305 As Label
    Private WithEvents Label306 As Label
    Private WithEvents Line326 As Line
    Private WithEvents Line327 As Line
    Private WithEvents Line328 As Line
    Private WithEvents Line329 As Line
    Private WithEvents Line330 As Line
    Private WithEvents Line331 As Line
    Private WithEvents Label264 As Label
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
    Private WithEvents Text283 As TextBox
    Private WithEvents txtNOAText As TextBox
    Private WithEvents CheckBox10 As CheckBox
    Private WithEvents CheckBox12 As CheckBox
    Private WithEvents CheckBox16 As CheckBox
    Private WithEvents CheckBox17 As CheckBox
    Private WithEvents CheckBox18 As CheckBox
    Private WithEvents CheckBox15 As CheckBox
    Private WithEvents CheckBox14 As CheckBox
    Private WithEvents CheckBox13 As CheckBox
    Private WithEvents CheckBox19 As CheckBox
    Private WithEvents GroupFooter2 As GroupFooter
    Private WithEvents Label261 As Label
    Private WithEvents Label262 As Label
    Private WithEvents TextBox7 As TextBox
    Private WithEvents TextBox8 As TextBox
    Private WithEvents TextBox9 As TextBox
    Private WithEvents TextBox10 As TextBox
    Private WithEvents TextBox11 As TextBox
    Private WithEvents TextBox12 As TextBox
    Private WithEvents TextBox13 As TextBox
    Private WithEvents TextBox14 As TextBox
    Private WithEvents TextBox15 As TextBox
    Private WithEvents Label44 As Label
    Private WithEvents Line4 As Line
    Private WithEvents Label46 As Label
    Private WithEvents Line6 As Line
    Private WithEvents Label47 As Label
    Private WithEvents Line8 As Line
    Private WithEvents Label53 As Label
    Private WithEvents Line10 As Line
    Private WithEvents Label54 As Label
    Private WithEvents Line12 As Line
    Private WithEvents Label56 As Label
    Private WithEvents Line14 As Line
    Private WithEvents Label57 As Label
    Private WithEvents Line16 As Line
    Private WithEvents Label64 As Label
    Private WithEvents Line18 As Line
    Private WithEvents Label90 As Label
    Private WithEvents Line19 As Line
    Private WithEvents Line20 As Line
End Class
