<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CertificateReport_CombinedSchedule
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
End Class
