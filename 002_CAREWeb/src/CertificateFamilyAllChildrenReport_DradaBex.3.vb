' Hooks a handler into the end of this section report's run; the handler does nothing.
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CertificateFamilyAllChildrenReport_DradaBex
    Inherits SectionReport

#Region "Report Events"

    ''' <summary>
    ''' Bound through Handles to rpt's ReportEnd event, so code placed here runs once the report
    ''' finishes.
    ''' </summary>
    Private Sub rpt_ReportEnd(sender As Object, e As EventArgs) Handles rpt.ReportEnd

    End Sub

#End Region
End Class
