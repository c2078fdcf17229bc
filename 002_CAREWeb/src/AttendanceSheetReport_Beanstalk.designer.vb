<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AttendanceSheetReport_Beanstalk
  Inherits GrapeCity.ActiveReports.SectionReport

#Region "Start of ActiveReports Designer generated code (Microsoft Visual Basic)"
  Friend WithEvents Label634 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents txtDayOfWeek As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label628 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label629 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label626 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label630 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label631 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label632 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Label636 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text704 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text196 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text197 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Text198 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents Line221 As GrapeCity.ActiveReports.SectionReportModel.Line
#End Region
End Class
