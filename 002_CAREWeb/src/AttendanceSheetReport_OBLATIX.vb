' Defines a section report whose constructor calls InitializeComponent to build its layout.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class AttendanceSheetReport_OBLATIX
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets methods handle this section's events with Handles clauses.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class
