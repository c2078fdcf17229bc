Partial Class FoodProgramApplicationReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents DetailTypeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DetailTypeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PrimaryLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PrimaryLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
