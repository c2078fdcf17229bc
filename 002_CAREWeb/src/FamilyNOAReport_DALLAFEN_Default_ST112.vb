' Designer-generated partial ActiveReports section report class declaring a single PageNumber
' integer field.
Imports GrapeCity.ActiveReports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST112
    Inherits GrapeCity.ActiveReports.SectionReport

    Dim PageNumber As Integer
End Class
