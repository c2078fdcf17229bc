' A GrapeCity ActiveReports section report with page header, detail and page footer sections, each
' declared WithEvents so handlers can bind to their events, plus a per-instance dictionary of byte
' arrays keyed by integer.
Partial Public Class AttendanceSheetReport_PELRELIA
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Dim AllAgencyLogo As New Dictionary(Of Integer, Byte()) 'Cache Agency Logo

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class
