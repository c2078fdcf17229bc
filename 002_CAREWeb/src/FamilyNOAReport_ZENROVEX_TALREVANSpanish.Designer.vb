<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_ZENROVEX_TALREVANSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
