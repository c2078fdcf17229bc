<CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Recertification
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
