<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_ZENROVEX_DefaultWindowSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
