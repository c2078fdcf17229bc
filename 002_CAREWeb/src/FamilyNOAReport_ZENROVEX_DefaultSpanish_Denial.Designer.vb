<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Denial
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
