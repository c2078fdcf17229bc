<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_ZALDEMEX_Default
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
