<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CertificateAmendmentReport_Bananas_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
End Class
