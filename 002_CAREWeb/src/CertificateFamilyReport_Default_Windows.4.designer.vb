Partial Public Class CertificateFamilyReport_Default_Windows

	Inherits GrapeCity.ActiveReports.SectionReport
    Private WithEvents ScheduleTypeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleTypeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtScheduleType As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label325 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label327 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label305 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label303 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label326 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line322 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label352 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label353 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label354 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label328 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label330 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label331 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label333 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label335 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label341 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label342 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label343 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label344 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label345 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label346 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label371 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label373 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label375 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label377 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label379 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label381 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label383 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label385 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label387 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label389 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line325 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label337 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label329 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line320 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label429 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents txtTotalHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Line369 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line324 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblRateTypeCodes As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents txtMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label175 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label178 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line180 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line182 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label197 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtRegistrationMaterials As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPaidByAgency As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
