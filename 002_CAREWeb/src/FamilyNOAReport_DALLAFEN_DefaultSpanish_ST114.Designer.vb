<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST114
    Inherits GrapeCity.ActiveReports.SectionReport

    Dim PageNumber As Integer
End Class
