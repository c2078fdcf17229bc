' Partial designer side of an ActiveReports section report, declaring its page header and detail
' sections and an integer-keyed dictionary of logo bytes.
Imports System.Collections.Generic
Imports CAREWeb.ReportsController
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_NORRARA
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    Dim AllAgencyLogo As New Dictionary(Of Integer, Byte()) '// Variable to hold AgencyLogo dictionary

    ''' <summary>
    ''' Relies on InitializeComponent, because the section fields are not assigned in this part.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Only forwards to the base report's disposal.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
