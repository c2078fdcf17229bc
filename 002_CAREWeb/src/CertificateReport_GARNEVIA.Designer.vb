<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CertificateReport_GARNEVIA
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
