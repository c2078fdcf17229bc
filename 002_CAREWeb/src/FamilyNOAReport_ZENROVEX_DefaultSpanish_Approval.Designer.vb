<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Approval
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
