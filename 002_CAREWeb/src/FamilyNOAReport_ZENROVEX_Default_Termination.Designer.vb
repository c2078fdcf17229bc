<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FamilyNOAReport_ZENROVEX_Default_Termination
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
