Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST106
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label425 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label407 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label409 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label410 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line411 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line412 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label415 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label417 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label419 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label421 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label427 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line428 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label431 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtComments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text438 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text439 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line440 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line474 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line492 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line493 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label495 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label496 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label499 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
End Class
