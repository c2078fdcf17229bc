<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProviderPaymentRequestReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents Text203 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Box92 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box94 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box104 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box105 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box115 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box116 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box126 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box132 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label152 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label158 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtWeek1Dates As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Box81 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Text306 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label209 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
