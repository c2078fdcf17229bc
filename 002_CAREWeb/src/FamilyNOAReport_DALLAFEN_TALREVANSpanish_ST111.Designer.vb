<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line53 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtNOADate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPrimaryParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgency As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label244 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label266 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label271 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label273 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label275 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label277 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label279 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label281 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label283 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label289 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label291 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
