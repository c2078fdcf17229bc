Imports GrapeCity.ActiveReports.SectionReportModel

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FamilyNOAReport_DALLAFEN_Default_ST114
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents GroupReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents GroupReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents Page_3Header As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Page_3Footer As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents Header1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label315 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line31 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line33 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Text295 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPrimaryParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text236 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPrimaryParentAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPrimaryParentCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line298 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label302 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label303 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label327 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line328 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label300 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text335 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label301 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line53 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private PageNumber As Integer
End Class
