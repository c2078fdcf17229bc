' Sets up a GrapeCity ActiveReports section report with page header, detail and page footer
' sections, whose constructor runs InitializeComponent.
Imports System.Data.SqlClient
Imports CareData
Imports System.Web.Mvc
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Excel.Section
Imports Newtonsoft.Json
Imports System.Net.Http
Imports Flurl
Imports Flurl.Http
Imports SendGrid

Partial Public Class EnrollmentAttendanceRegisterReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets methods here handle these sections' events through Handles clauses.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Dim addParams As List(Of SqlParameter) = New List(Of SqlParameter)

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Disposal goes straight to the base SectionReport.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
