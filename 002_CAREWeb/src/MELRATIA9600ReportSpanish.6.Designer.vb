Partial Public Class MELRATIA9600ReportSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents PrimaryParentEmploymentSchoolHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents SecondaryParentEmploymentSchoolHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents GroupFooter4 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents GroupHeader5 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents GroupFooter5 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents Label257 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label259 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtSecondaryParent As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtPrimaryParent As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtCity As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtSecondaryOtherPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtSecondaryHomePhone As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtPrimaryOtherPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtPrimaryHomePhone As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtFIPSCode As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtState As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label181 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Text182 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtCaseNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents txtInitialServiceDate As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Line183 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line235 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label236 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label250 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line27 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line36 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line264 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line265 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label266 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents subEligibility As GrapeCity.ActiveReports.SectionReportModel.SubReport

    Private WithEvents Label97 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents subNeedStatus As GrapeCity.ActiveReports.SectionReportModel.SubReport

    Private WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label176 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label177 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label178 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label194 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label195 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label196 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
