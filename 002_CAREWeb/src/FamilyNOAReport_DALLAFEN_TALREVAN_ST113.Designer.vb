<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
