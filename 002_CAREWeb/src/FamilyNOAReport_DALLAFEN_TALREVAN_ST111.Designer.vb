<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
