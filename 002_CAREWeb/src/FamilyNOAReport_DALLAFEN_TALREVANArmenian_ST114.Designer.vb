<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST114

    Inherits GrapeCity.ActiveReports.SectionReport

End Class
