''' <summary>
''' Its shown constructor does nothing but call InitializeComponent.
''' </summary>
Public Class SetupAbsenceTypeReport
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
