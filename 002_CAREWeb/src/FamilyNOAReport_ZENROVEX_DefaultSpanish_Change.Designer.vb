<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Change
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
