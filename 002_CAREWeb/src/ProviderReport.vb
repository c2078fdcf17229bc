' Declares an ActiveReports section report with page header, detail and page footer sections,
' whose constructor runs component initialization.
Imports System.Web
Imports CAREData
Imports System.Web.Mvc
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Excel

Partial Public Class ProviderReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive events raised by these section fields.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private pCount2 As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Only forwards to the base class, so this class releases nothing extra.
    ''' </summary>
    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
