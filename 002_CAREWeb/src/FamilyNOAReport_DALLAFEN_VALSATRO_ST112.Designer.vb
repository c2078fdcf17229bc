<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_DALLAFEN_VALSATRO_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
