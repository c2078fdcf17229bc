''' <summary>
'''   Summary description for FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST115.
''' </summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
End Class
