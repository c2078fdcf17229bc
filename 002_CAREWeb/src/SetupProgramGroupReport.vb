' Defines an ActiveReports report class whose sections and controls are set up by
' InitializeComponent at construction.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Extensibility
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Data
Imports System
Public Class SetupProgramGroupReport

    ''' <summary>
    ''' Builds the report layout before any section Format event can be raised.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub PageFooter1_Format(sender As Object, e As EventArgs) Handles PageFooter1.Format

    End Sub
End Class
