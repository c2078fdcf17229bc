<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_DorreRix
    Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents Label633 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHasService As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label627 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label628 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label629 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label626 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label630 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label631 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label632 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label635 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label634 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label636 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text704 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
