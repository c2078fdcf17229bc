Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CertificateReport_DradaBex
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents subRegSchedule As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Friend WithEvents subVacSchedule As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Friend WithEvents txtNoDetail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
End Class
