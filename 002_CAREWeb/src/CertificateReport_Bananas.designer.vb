<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CertificateReport_Bananas
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Friend WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
End Class
