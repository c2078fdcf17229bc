' Designer-generated part of an ActiveReports section report, holding an integer page-number
' field.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    Private PageNumber As Integer
End Class
