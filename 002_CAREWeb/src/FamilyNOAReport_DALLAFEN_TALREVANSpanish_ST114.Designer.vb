<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST114
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
