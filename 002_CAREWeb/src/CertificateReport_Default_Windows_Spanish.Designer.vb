<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CertificateReport_Default_Windows_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
End Class
