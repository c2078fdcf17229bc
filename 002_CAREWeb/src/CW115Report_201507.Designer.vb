<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CW115Report_201507
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
