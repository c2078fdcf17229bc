Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section


<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST113
    Inherits GrapeCity.ActiveReports.SectionReport

    Private PageNumber As Integer
End Class
