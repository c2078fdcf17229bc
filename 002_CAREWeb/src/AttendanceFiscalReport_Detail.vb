Imports GrapeCity.ActiveReports

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceFiscalReport_Detail
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
