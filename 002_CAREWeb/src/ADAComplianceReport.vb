' Defines an ActiveReports section report with page header, detail and page footer sections; its
' constructor calls InitializeComponent, and it keeps its own list of SQL parameters.
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Web
Imports System.Data.SqlClient

Partial Public Class ADAComplianceReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents PageHeader As PageHeader
    Private WithEvents Detail As Detail
    Private WithEvents PageFooter As PageFooter

#Region "params"
    ''' <summary>
    ''' Each report instance gets its own new, empty list.
    ''' </summary>
    Private addParams As List(Of SqlParameter) = New List(Of SqlParameter)()
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
