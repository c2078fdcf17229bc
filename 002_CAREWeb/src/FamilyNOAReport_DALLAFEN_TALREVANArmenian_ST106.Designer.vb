<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST106
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBirthDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStartStopDates As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDayString As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHoursPaymentType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFeesString As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRowNum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtApprovedPaymentRates As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label540 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label541 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label542 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label543 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text544 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text546 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text547 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text548 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Header1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Footer1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Header2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Footer2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label368 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label150 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label346 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label347 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label349 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderCity As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label351 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label354 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label356 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label358 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyCity As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label360 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label363 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label365 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label367 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label390 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label391 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label395 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyRepresentative As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label398 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtParticipantName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label497 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label500 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text501 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line528 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label406 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label503 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label506 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents noaPageHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents noaPageFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label317 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label318 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label489 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label491 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label493 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text494 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line496 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtNOAText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtNOAText2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents txtNewHeight As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line428 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label425 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label409 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label410 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line411 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line412 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label415 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label417 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label419 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label421 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label427 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text438 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTypeOfChangeOtherDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line440 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line474 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label523 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line524 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label526 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label527 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line529 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label533 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label534 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label407 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label436 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label431 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtNOAText3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label549 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
