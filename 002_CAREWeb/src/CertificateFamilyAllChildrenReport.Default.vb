' Designer-managed half of an ActiveReports section report, holding its page header, detail and
' page footer sections.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CertificateFamilyAllChildrenReport_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets methods handle these sections' events through Handles clauses.
    ''' </summary>
    Friend WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Friend WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
End Class
