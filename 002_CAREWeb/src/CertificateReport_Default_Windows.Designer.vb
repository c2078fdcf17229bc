<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CertificateReport_Default_Windows
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
End Class
