Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label373 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label362 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label359 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label348 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox32 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents LicenseExempt As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label351 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label395 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line371 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line76 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line56 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line57 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label364 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox35 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderTypeCode2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRate2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label347 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderCityState2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderZip1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label363 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox24 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label352 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox21 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label345 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label393 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox34 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label361 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox26 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label343 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderZipCode2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox27 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label365 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line59 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtChildName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line73 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtRateTotal2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateTotal1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line55 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label370 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label349 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderTypeCode1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line367 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CheckBox25 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox36 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label389 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox33 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox23 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents txtProviderStreetAddress2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label346 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox22 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label391 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label377 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtRate1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label344 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtRateUnits1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line58 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CheckBox20 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Line72 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtRateType2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line74 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line356 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label366 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
