<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_ZENROVEX_Default_Approval
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
