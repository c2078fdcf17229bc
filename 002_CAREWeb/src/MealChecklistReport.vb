' Designer part of an ActiveReports section report, whose constructor runs InitializeComponent and
' whose disposal is left to the base class.
Imports GrapeCity.ActiveReports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MealChecklistReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private dataRecord As DataSet

    ''' <summary>
    ''' Created with every report instance, before the constructor body runs.
    ''' </summary>
    Private subrpt As New MealChecklistReport_Header

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
