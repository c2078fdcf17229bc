' Each new instance sets up its components by calling InitializeComponent.
Imports GrapeCity.ActiveReports

Public Class SetupProviderStatusReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
