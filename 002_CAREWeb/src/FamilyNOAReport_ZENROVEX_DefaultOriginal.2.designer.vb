Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultOriginal
    Inherits GrapeCity.ActiveReports.SectionReport

	Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Friend WithEvents Label155 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents Label111 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents Text104 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents txtParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtZip1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtCityState As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents SubNOAAgencySpanish As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtMailedRegular As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtIA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtDenialTermination As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtChange As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text91 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProgramType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label105 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtMailedCertified As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtNOADate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Box107 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box140 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label145 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtRecertification As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label147 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Friend WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents SubNOANeedStatusSpanish As GrapeCity.ActiveReports.SectionReportModel.SubReport
	Friend WithEvents SubNOAFamilyEligibilitySpanish As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Friend WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents Text3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label113 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label114 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line115 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents SubNOAChildrenScheduleSpanish As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Friend WithEvents Box116 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label118 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
