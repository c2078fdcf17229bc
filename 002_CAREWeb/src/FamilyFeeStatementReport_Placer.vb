Imports GrapeCity.ActiveReports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyFeeStatementReport_Placer
    Inherits GrapeCity.ActiveReports.SectionReport

    'Class level variable


End Class
