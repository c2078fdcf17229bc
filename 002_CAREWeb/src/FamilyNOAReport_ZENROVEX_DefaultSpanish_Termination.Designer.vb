<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Termination
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
