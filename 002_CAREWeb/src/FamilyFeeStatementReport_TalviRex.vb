Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports CAREWeb.ParentChildReport
Imports GrapeCity.ActiveReports.Document

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyFeeStatementReport_TalviRex
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
