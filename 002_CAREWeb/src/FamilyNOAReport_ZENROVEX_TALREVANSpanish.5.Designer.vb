Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_ZENROVEX_TALREVANSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label183 As Label
    Private WithEvents Label182 As Label
    Private WithEvents Label416 As Label
    Private WithEvents Line151 As Line
    Private WithEvents txtHoursText As TextBox
    Private WithEvents Label150 As Label
    Private WithEvents txtFamilyID_FeeHeader As TextBox
    Private WithEvents txtEffectiveDate_FeeHeader As TextBox
    Private WithEvents Label376 As Label
    Private WithEvents txtPHour As TextBox
    Private WithEvents txtPScDay As TextBox
    Private WithEvents txtPVacDay As TextBox
    Private WithEvents lblFamilyFee As Label
    Private WithEvents lblHourly As Label
    Private WithEvents lblPTDaily As Label
    Private WithEvents lblFTDaily As Label
    Private WithEvents txtReason As TextBox
    Private WithEvents Label227 As Label
    Private WithEvents Label228 As Label
    Private WithEvents Label378 As Label
    Private WithEvents Label377 As Label
    Private WithEvents Label230 As Label
    Private WithEvents Label243 As Label
    Private WithEvents Label254 As Label
    Private WithEvents Label339 As Label
    Private WithEvents Label341 As Label
    Private WithEvents Label343 As Label
    Private WithEvents Label345 As Label
    Private WithEvents Label347 As Label
    Private WithEvents Label352 As Label
    Private WithEvents Label356 As Label
    Private WithEvents Label358 As Label
    Private WithEvents Label360 As Label
    Private WithEvents Label362 As Label
    Private WithEvents Label364 As Label
    Private WithEvents Text270 As TextBox
    Private WithEvents Label264 As Label
    Private WithEvents Label265 As Label
    Private WithEvents Label266 As Label
    Private WithEvents Line267 As Line
    Private WithEvents Line268 As Line
    Private WithEvents Line269 As Line
    Private WithEvents Text272 As TextBox
    Private WithEvents Label274 As Label
    Private WithEvents Label277 As Label
    Private WithEvents Label278 As Label
    Private WithEvents Label279 As Label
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
    Private WithEvents CheckBox11 As CheckBox
    Private WithEvents CheckBox12 As CheckBox
    Private WithEvents CheckBox13 As CheckBox
    Private WithEvents CheckBox14 As CheckBox
    Private WithEvents CheckBox15 As CheckBox
    Private WithEvents CheckBox16 As CheckBox
    Private WithEvents CheckBox17 As CheckBox
    Private WithEvents CheckBox18 As CheckBox
    Private WithEvents CheckBox19 As CheckBox
    Private WithEvents Label388 As Label
    Private WithEvents Label383 As Label
    Private WithEvents Label390 As Label
    Private WithEvents Label385 As Label
    Private WithEvents Label381 As Label
    Private WithEvents Label384 As Label
    Private WithEvents Label391 As Label
    Private WithEvents Label280 As Label
End Class
