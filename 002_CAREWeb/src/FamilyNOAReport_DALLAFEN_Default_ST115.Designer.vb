<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
