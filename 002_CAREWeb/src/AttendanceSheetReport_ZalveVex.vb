' Declares an ActiveReports section report with page header, detail and page footer sections held
' WithEvents, so Handles clauses can bind to their events.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class AttendanceSheetReport_ZalveVex
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    ''' <summary>
    ''' Created empty for each report instance; each integer key maps to one byte array.
    ''' </summary>
    Dim AllAgencyLogo As Dictionary(Of Integer, Byte()) = New Dictionary(Of Integer, Byte())

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
