Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CDD801BReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents GroupHeader1 As GroupHeader
    Private WithEvents GroupFooter1 As GroupFooter
    Private WithEvents GroupHeader2 As GroupHeader
End Class
