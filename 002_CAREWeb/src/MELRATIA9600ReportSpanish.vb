Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Extensibility.Rendering
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MELRATIA9600ReportSpanish
    Inherits GrapeCity.ActiveReports.SectionReport
End Class
