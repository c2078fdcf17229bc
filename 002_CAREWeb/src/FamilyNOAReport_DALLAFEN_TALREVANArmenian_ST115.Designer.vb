<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
