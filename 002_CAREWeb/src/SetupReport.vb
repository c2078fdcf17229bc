' An ActiveReports section report whose constructor initializes the base report before running
' InitializeComponent.
Partial Public Class SetupReport
    Inherits GrapeCity.ActiveReports.SectionReport
    Public Sub New()
        MyBase.New()
        '
        ' Required for designer support
        '
        InitializeComponent()
    End Sub
End Class
