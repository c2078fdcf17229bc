<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FamilyNOAReport_DALLAFEN_TALREVAN_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
