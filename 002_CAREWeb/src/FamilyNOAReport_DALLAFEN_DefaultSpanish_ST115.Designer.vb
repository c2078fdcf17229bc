<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Friend WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

End Class
