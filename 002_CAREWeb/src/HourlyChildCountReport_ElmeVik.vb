' An ActiveReports section report with page header, detail and page footer sections; its
' constructor runs InitializeComponent.
Imports System.Web
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports CAREData

Partial Public Class HourlyChildCountReport_ElmeVik
    Inherits SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Adds no cleanup of its own and only passes disposal to the base report.
        MyBase.Dispose(disposing)
    End Sub

#Region "Designer code"

    Private WithEvents PageHeader As PageHeader
    Private WithEvents Detail As Detail
    Private WithEvents PageFooter As PageFooter
#End Region

End Class
