<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FENVARIO9500APReport

    Inherits GrapeCity.ActiveReports.SectionReport

End Class
