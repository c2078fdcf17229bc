<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class HourlyChildCountReport_SelvaVex_Summary
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Friend WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtClassroom As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txt0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
