Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CCB18Report
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label248 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label251 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label252 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label253 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label258 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label259 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label262 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label265 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label266 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label269 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label272 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label273 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label276 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label279 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label280 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label283 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label315 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label316 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label317 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label322 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label323 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label326 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label329 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label330 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label333 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label336 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label337 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label340 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label343 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label344 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label347 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label406 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label385 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label378 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label371 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label350 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label95 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label103 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label351 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label354 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label357 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label358 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label359 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label364 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label365 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label368 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label372 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label375 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label379 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label382 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label386 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label389 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label392 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label393 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label394 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label399 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label400 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label403 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label407 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label410 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label413 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label414 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label417 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label420 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label421 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label424 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
