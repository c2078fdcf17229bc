Partial Public Class FamilyNOAReport_ZENROVEX_Default_Change
    Inherits GrapeCity.ActiveReports.SectionReport
    
    Private WithEvents Label434 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Text435 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Private WithEvents Label454 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label455 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label456 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label457 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label458 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Box459 As GrapeCity.ActiveReports.SectionReportModel.Shape
    
    Private WithEvents Label460 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label461 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Line462 As GrapeCity.ActiveReports.SectionReportModel.Line
    
    Private WithEvents Label463 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label464 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label465 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label466 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label467 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label468 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label469 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label470 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label471 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label472 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label473 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label474 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label475 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label476 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label477 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label478 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label479 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label480 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label530 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label531 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label532 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label540 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Text589 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Private WithEvents HearingAgencyZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Private WithEvents AppealsFax As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Private WithEvents AppealsEmail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Private WithEvents Text596 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label264 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Line267 As GrapeCity.ActiveReports.SectionReportModel.Line
    
    Private WithEvents Line268 As GrapeCity.ActiveReports.SectionReportModel.Line
    
    Private WithEvents Line269 As GrapeCity.ActiveReports.SectionReportModel.Line
    
    Private WithEvents Label432 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Private WithEvents Label425 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label372 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents txtTrackingNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Private WithEvents Label183 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label198 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label182 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label186 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label489 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label490 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label491 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label492 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Line493 As GrapeCity.ActiveReports.SectionReportModel.Line
    
    Private WithEvents Line494 As GrapeCity.ActiveReports.SectionReportModel.Line
    
    Private WithEvents Line495 As GrapeCity.ActiveReports.SectionReportModel.Line
    
    Private WithEvents GivenDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Private WithEvents MailedDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Private WithEvents chckMail As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    
    Private WithEvents Label227 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents NOAText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    
    Private WithEvents Label230 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label339 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label341 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label345 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label347 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label443 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Label444 As GrapeCity.ActiveReports.SectionReportModel.Label
    
    Private WithEvents Line547 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
