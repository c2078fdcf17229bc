' Constructing this class only calls InitializeComponent, with no other setup.
Imports GrapeCity.ActiveReports

Public Class FamilyReport_Employment

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
