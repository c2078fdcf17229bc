' Declares the layout controls of a section report: one subreport, one label and one box shape,
' each held in a WithEvents field.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EnrollmentAttendanceRegisterReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets handlers in other parts of this partial class bind to this control's events
    ''' with Handles clauses.
    ''' </summary>
    Friend WithEvents EnrollmentAttendanceRegisterTotalsReport As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box18 As GrapeCity.ActiveReports.SectionReportModel.Shape
End Class
