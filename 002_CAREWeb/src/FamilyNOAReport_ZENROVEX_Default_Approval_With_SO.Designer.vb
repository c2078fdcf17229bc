Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_ZENROVEX_Default_Approval
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label440 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label441 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label443 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label444 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label370 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label414 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label375 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label371 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label157 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label158 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label169 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label176 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtEffectiveDateActions As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line178 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label202 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label205 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label206 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label207 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label208 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label209 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSecondaryName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PrimaryHomePhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label219 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label220 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line417 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label420 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label423 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label430 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line163 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label431 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label437 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label482 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label483 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line484 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line485 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line486 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line487 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label265 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label266 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label497 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label498 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label499 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line500 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line501 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line502 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line503 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line504 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line505 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label506 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label507 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label508 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line509 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label510 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line511 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label512 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label513 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label514 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line520 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label521 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line522 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label523 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label524 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label525 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label526 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label527 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label528 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPTfee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AgencyCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
