Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label316 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPaymentMethodOld As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label317 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPaymentMethodNew As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOtherDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label318 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label319 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label320 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label321 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderNameNew As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line328 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line329 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line330 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line331 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line332 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line333 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line334 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line335 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line336 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line337 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label286 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line55 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line56 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line57 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line58 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line59 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label342 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label343 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label344 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label345 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label346 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label347 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line72 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line73 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line74 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label348 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line76 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label349 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents LicenseExempt As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRate1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateUnits1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateTotal1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderCity1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderZip1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateType1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderTypeCode1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label351 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label352 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label353 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line354 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line355 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line356 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line357 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line358 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label360 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label361 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label363 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label364 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label365 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label366 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line367 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
