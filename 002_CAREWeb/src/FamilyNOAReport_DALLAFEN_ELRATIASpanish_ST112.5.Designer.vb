Imports GrapeCity.ActiveReports

Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Fields"
    Private WithEvents Detail As SectionReportModel.Detail
    Private WithEvents txtStartDate As SectionReportModel.TextBox
    Private WithEvents txtEndDate As SectionReportModel.TextBox
    Private WithEvents Label34 As SectionReportModel.Label
    Private WithEvents Label35 As SectionReportModel.Label
    Private WithEvents Label36 As SectionReportModel.Label
    Private WithEvents Label37 As SectionReportModel.Label
    Private WithEvents Label39 As SectionReportModel.Label
    Private WithEvents Label40 As SectionReportModel.Label
    Private WithEvents Label43 As SectionReportModel.Label
    Private WithEvents Children As SectionReportModel.SubReport
    Private WithEvents Label51 As SectionReportModel.Label
    Private WithEvents Line53 As SectionReportModel.Line
    Private WithEvents lbl30Days As SectionReportModel.Label
    Private WithEvents Label54 As SectionReportModel.Label
    Private WithEvents Line55 As SectionReportModel.Line
    Private WithEvents Line56 As SectionReportModel.Line
    Private WithEvents Line57 As SectionReportModel.Line
    Private WithEvents Line58 As SectionReportModel.Line
    Private WithEvents Line59 As SectionReportModel.Line
    Private WithEvents Label339 As SectionReportModel.Label
    Private WithEvents Label340 As SectionReportModel.Label
    Private WithEvents Label341 As SectionReportModel.Label
    Private WithEvents Label342 As SectionReportModel.Label
    Private WithEvents Label64 As SectionReportModel.Label
    Private WithEvents Label65 As SectionReportModel.Label
    Private WithEvents Label343 As SectionReportModel.Label
    Private WithEvents Label344 As SectionReportModel.Label
    Private WithEvents Label70 As SectionReportModel.Label
    Private WithEvents Label71 As SectionReportModel.Label
    Private WithEvents Line72 As SectionReportModel.Line
    Private WithEvents Line73 As SectionReportModel.Line
    Private WithEvents Line74 As SectionReportModel.Line
    Private WithEvents Label345 As SectionReportModel.Label
    Private WithEvents Line76 As SectionReportModel.Line
    Private WithEvents Label346 As SectionReportModel.Label
    Private WithEvents Label80 As SectionReportModel.Label
    Private WithEvents LicenseExempt As SectionReportModel.Label
    Private WithEvents txtChildName1 As SectionReportModel.TextBox
    Private WithEvents txtRate1 As SectionReportModel.TextBox
    Private WithEvents txtRateUnits1 As SectionReportModel.TextBox
    Private WithEvents txtRateTotal1 As SectionReportModel.TextBox
    Private WithEvents txtProviderName1 As SectionReportModel.TextBox
    Private WithEvents txtProviderAddress1 As SectionReportModel.TextBox
    Private WithEvents txtProviderCityState1 As SectionReportModel.TextBox
    Private WithEvents txtProviderZip1 As SectionReportModel.TextBox
    Private WithEvents txtRateType1 As SectionReportModel.TextBox
    Private WithEvents txtProviderTypeCode1 As SectionReportModel.TextBox
    Private WithEvents Label292 As SectionReportModel.Label
    Private WithEvents Label293 As SectionReportModel.Label
    Private WithEvents Label23 As SectionReportModel.Label
    Private WithEvents Label349 As SectionReportModel.Label
    Private WithEvents Line350 As SectionReportModel.Line
    Private WithEvents Line351 As SectionReportModel.Line
    Private WithEvents Line352 As SectionReportModel.Line
    Private WithEvents Line353 As SectionReportModel.Line
    Private WithEvents Line354 As SectionReportModel.Line
    Private WithEvents Label355 As SectionReportModel.Label
    Private WithEvents Label356 As SectionReportModel.Label
    Private WithEvents Label357 As SectionReportModel.Label
    Private WithEvents Label358 As SectionReportModel.Label
    Private WithEvents Label359 As SectionReportModel.Label
    Private WithEvents Label360 As SectionReportModel.Label
    Private WithEvents Label361 As SectionReportModel.Label
    Private WithEvents Label362 As SectionReportModel.Label
    Private WithEvents Label363 As SectionReportModel.Label
    Private WithEvents Label364 As SectionReportModel.Label
    Private WithEvents Line365 As SectionReportModel.Line
    Private WithEvents Line366 As SectionReportModel.Line
    Private WithEvents Line367 As SectionReportModel.Line
    Private WithEvents Label368 As SectionReportModel.Label
    Private WithEvents Line369 As SectionReportModel.Line
    Private WithEvents Label371 As SectionReportModel.Label
    Private WithEvents Label373 As SectionReportModel.Label
    Private WithEvents Label375 As SectionReportModel.Label
#End Region

End Class
