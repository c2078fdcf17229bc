' Designer-generated partial section report class that declares a single picture control for a
' logo.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CertificateReport_CombinedSchedule_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents allows Handles clauses to bind methods to this picture's events.
    ''' </summary>
    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
End Class
