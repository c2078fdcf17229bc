<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_ZENROVEX_Default_Recertification
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
