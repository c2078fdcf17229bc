' Designer-generated part of an ActiveReports section report class, declaring two label controls
' the class's other parts can reach.
Imports System.Data.SqlClient
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Aggregates


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EssentialWorkerReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets methods in this class handle these labels' events through Handles clauses.
    ''' </summary>
    Friend WithEvents Label123 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label177 As GrapeCity.ActiveReports.SectionReportModel.Label

End Class
