<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class HourlyChildCountReport_SelvaVex
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
