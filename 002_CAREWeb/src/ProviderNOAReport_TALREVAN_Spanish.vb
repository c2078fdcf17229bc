' Section report built on GrapeCity ActiveReports: the constructor runs InitializeComponent after
' the base constructor, and disposal is left entirely to the base report.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ProviderNOAReport_TALREVAN_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Private regularWeekdayValue As String
    Private vacationWeekdayValue As String

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Adds no cleanup of its own; every release happens in SectionReport.Dispose.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
