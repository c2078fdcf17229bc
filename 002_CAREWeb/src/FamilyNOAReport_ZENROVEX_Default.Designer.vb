<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_ZENROVEX_Default
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
