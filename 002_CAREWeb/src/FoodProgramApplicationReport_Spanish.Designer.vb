<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FoodProgramApplicationReport_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Friend WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
End Class
