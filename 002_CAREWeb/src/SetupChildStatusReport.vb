' ActiveReports section report; its constructor initializes the base report, then calls
' InitializeComponent.
Partial Public Class SetupChildStatusReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
