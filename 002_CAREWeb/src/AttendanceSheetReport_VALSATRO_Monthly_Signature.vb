' Declares a SectionReport with page header, detail and page footer sections held as event-bound
' fields, which the constructor sets up through InitializeComponent.
Option Strict Off

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_VALSATRO_Monthly_Signature
    Inherits SectionReport
	Private WithEvents PageHeader1 As PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents PageFooter1 As PageFooter

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Passes disposal straight to the base report and releases nothing more itself.
    ''' </summary>
    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class
