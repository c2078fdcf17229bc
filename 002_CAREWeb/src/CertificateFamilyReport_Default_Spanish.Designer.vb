<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CertificateFamilyReport_Default_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
