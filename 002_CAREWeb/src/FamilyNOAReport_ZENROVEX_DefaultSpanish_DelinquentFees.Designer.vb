<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_DelinquentFees
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
