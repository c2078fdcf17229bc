<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST113

    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Report Controls"

#End Region

End Class
