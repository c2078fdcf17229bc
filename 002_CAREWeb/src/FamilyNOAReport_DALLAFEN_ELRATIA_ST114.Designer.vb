<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FamilyNOAReport_DALLAFEN_ELRATIA_ST114

    Inherits GrapeCity.ActiveReports.SectionReport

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

    Friend WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label

    Friend WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label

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

    Friend WithEvents Label243 As GrapeCity.ActiveReports.SectionReportModel.Label

    Friend WithEvents Label244 As GrapeCity.ActiveReports.SectionReportModel.Label

    Friend WithEvents Label247 As GrapeCity.ActiveReports.SectionReportModel.Label

    Friend WithEvents Label249 As GrapeCity.ActiveReports.SectionReportModel.Label

    Friend WithEvents Label251 As GrapeCity.ActiveReports.SectionReportModel.Label

    Friend WithEvents Label253 As GrapeCity.ActiveReports.SectionReportModel.Label

    Friend WithEvents Label257 As GrapeCity.ActiveReports.SectionReportModel.Label

    Friend WithEvents txtAgencyExtension As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Label297 As GrapeCity.ActiveReports.SectionReportModel.Label

    Friend WithEvents Line278 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line259 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Text260 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Text261 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Text262 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Text264 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Text265 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Text263 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Line271 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line272 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line273 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line275 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Label264 As GrapeCity.ActiveReports.SectionReportModel.Label

    Friend WithEvents Line265 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line266 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line267 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line268 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line269 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line276 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line277 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line279 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Text281 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Text282 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Text283 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Line281 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Comments As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Label266 As GrapeCity.ActiveReports.SectionReportModel.Label

    Friend WithEvents Text323 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Text324 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Text325 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Text326 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Text327 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Text328 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label

    Friend WithEvents Text48 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Friend WithEvents Line45 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Label267 As GrapeCity.ActiveReports.SectionReportModel.Label

    Friend WithEvents Label268 As GrapeCity.ActiveReports.SectionReportModel.Label

    Friend WithEvents Line329 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line283 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line284 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line285 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line286 As GrapeCity.ActiveReports.SectionReportModel.Line

    Friend WithEvents Line287 As GrapeCity.ActiveReports.SectionReportModel.Line

End Class
