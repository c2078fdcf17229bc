<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class NonSubsidizedEnrollmentReport
    Inherits GrapeCity.ActiveReports.SectionReport

#Region " ActiveReports Designer generated code "

#End Region

End Class
