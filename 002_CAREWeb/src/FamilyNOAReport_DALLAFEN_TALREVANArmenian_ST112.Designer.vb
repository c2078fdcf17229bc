<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
