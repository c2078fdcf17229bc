<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CCB18Report

    Inherits GrapeCity.ActiveReports.SectionReport

End Class
