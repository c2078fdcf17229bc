<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_ZENROVEX_Default_DelinquentFees
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
