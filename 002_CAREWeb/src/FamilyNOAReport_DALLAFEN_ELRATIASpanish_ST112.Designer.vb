<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
