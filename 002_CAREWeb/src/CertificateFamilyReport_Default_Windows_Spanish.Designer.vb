Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CertificateFamilyReport_Default_Windows_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "ActiveReport Designer generated code"

#End Region

End Class
