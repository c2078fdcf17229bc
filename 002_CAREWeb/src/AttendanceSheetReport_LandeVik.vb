' A GrapeCity section report holding page header, detail and page footer sections as WithEvents
' fields, so Handles clauses can react to their events.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_LandeVik
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Initialize"
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Disposal only forwards to the base SectionReport.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As PageHeader
    Private WithEvents Detail As Detail
    Private WithEvents PageFooter As PageFooter
#End Region

End Class
