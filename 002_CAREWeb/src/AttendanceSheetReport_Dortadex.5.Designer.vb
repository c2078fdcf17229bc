Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_Dortadex
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label467 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label468 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label469 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label470 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text471 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label472 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label474 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line476 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line477 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box478 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box479 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label480 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label481 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line482 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label483 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label484 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line485 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label486 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label487 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text489 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text492 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label493 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label494 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text495 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label496 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label497 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line498 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line499 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line500 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line501 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line502 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line503 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line504 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line505 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line506 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line529 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box530 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Text573 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text574 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text581 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label582 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line583 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text584 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label585 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label586 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text587 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box588 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label589 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label592 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label595 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box445 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box593 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line594 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label600 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label601 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label602 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line603 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line604 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line606 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label607 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label608 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label609 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label610 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label611 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label612 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label613 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label614 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label615 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label616 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label619 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line620 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line621 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line622 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line623 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line624 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
