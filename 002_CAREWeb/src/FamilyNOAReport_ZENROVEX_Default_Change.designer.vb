<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_ZENROVEX_Default_Change
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
