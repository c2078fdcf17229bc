' A designer-generated ActiveReports section report, with a page header, whose constructor sets up
' its components and whose disposal passes straight to the base report.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ProviderNOAReport_Placer
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader

    Private regularWeekdayValue As String
    Private vacationWeekdayValue As String

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Adds no cleanup of its own, so the base class does all the releasing.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
