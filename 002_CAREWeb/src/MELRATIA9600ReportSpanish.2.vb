' Sets up a section report that builds its layout in InitializeComponent when constructed, and
' holds per-instance SQL parameter lists and a schedule group height.
Imports System.Data.SqlClient
Imports GrapeCity.ActiveReports

Partial Public Class MELRATIA9600ReportSpanish
    ' FORMER Subreports - Now part of this data-driven report.
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    ''' <summary>
    ''' Both lists are instance fields that start empty, so each report object has its own parameter
    ''' lists.
    ''' </summary>
    Dim params As List(Of SqlParameter) = New List(Of SqlParameter)
    Dim addParams As List(Of SqlParameter) = New List(Of SqlParameter)

    Dim ScheduleGroupHeight = 0

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
