<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
