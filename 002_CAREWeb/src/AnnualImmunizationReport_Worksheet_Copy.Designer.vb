'''<summary>
'''Summary description for AnnualImmunizationReport_Worksheet_Copy.
'''</summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AnnualImmunizationReport_Worksheet_Copy
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Friend WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
End Class
