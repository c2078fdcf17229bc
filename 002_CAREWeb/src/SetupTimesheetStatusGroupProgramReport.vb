''' <summary>
''' Report class whose constructor does nothing but call InitializeComponent.
''' </summary>
Public Class SetupTimesheetStatusGroupProgramReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
