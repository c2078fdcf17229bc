<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyIntakeReport
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
